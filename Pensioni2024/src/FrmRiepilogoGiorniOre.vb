''' <summary>
''' Shows a summary of worked hours and days computed from the work cessation date when the form
''' loads. The grid lists rows of the DatiOregiorno table in DsCalcoli, PercRapportoOregiorno fills
''' the totals and ratio, and DividiGiorni splits two day counts into years, months and days for the
''' labels.
''' </summary>
Public Class FrmRiepilogoGiorniOre

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click

        Me.Close()

    End Sub

    Private Sub FrmRipilogoGiorniOre_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        GrdDatiOreGiorno.AutoGenerateColumns = False
        ' Columns are not generated, so only those defined on the grid appear.
        GrdDatiOreGiorno.DataSource = DsCalcoli.Tables("DatiOregiorno").DefaultView

        Dim Giorni As Integer
        Dim Ore As Double
        Dim GiorniOre As Double
        Dim GiorniTot As Long
        Dim Percentuale As Single
        Dim TipoDecorrenza As Integer
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim GG As Integer
        Dim AnniPT As Integer
        Dim MesiPT As Integer
        Dim GiorniPT As Integer
        Dim DataMax As Date

        DataMax = DatiAnagrafe.DataCessazioneLavoro

        PercRapportoOregiorno(DataMax, TipoDecorrenza, Ore, GiorniOre, GiorniTot, Percentuale, Giorni)

        DividiGiorni(GiorniTot, Anni, Mesi, GG, Giorni)
        ' This split uses TipoDecorrenza as its day count for the part-time figures.
        DividiGiorni(TipoDecorrenza, AnniPT, MesiPT, GiorniPT, Giorni)


        ' These "#"-only formats print zero as an empty label, not 0.
        EtiOreTotFatte.Text = Ore.ToString("###,###,###,###")
        EtiOreTotMansione.Text = GiorniOre.ToString("###,###,###,###")
        ' A fraction of 0.755 shows as 75.5 here and 24.5 in the complement below.
        EtiPercentuale.Text = (Percentuale * 100).ToString("0.##")
        EtiPercPerDetrazione.Text = (100 - (Percentuale * 100)).ToString("0.##")
        EtiGiorniTotali.Text = GiorniTot.ToString("###,###")

        EtiAnniRuolo.Text = Anni.ToString("###,###")
        EtiGiorniRuolo.Text = GG.ToString("###,###")
        EtiMesiRuolo.Text = Mesi.ToString("###,###")

        EtiAnniPartTime.Text = AnniPT.ToString("###,###")
        EtiGiorniPartTime.Text = GiorniPT.ToString("###,###")
        EtiMesiPartTime.Text = MesiPT.ToString("###,###")


    End Sub
End Class
