''' <summary>
''' Shows a read-only summary of computed pension figures, such as service years and months, age at
''' retirement, calculation type and key dates, by binding labels to the DatiCalcolati table of the
''' shared dataset held on VbAvvioPensione. The labels are bound when the form loads, and
''' explanatory tooltips are then attached to them. The form keeps no state of its own, so the
''' dataset must already be filled before it opens.
''' </summary>
Public Class FrmTabellaSup

    ''' <summary>
    ''' Runs once, when the form is first shown, after the constructor has created the labels, so
    ''' every label referenced here already exists.
    ''' </summary>
    Private Sub FrmTabellaSup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            ' Every binding uses the same table object as its data source, so all labels share one
            ' currency manager in the form's BindingContext and show the same current row. If the
            ' table or a column is missing, Add throws; any bindings added before that point stay
            ' in place, and the rest are skipped.
            EtiClasse.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "ClasseOggi")

            EtiAnniRuolo.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "AnniDiRuolo")
            EtiAnniBuon.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "Annidibuonuscita")

            EtiAnniPensione.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "AnniPensione")
            EtiAnniPensioneFineAnno.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "AnniPensioneFineAnno")
            EtiMesiPensioneFineAnno.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "MesiPensioneFineAnno")

            EtiAnniPensione92.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "AnniPensione92")
            EtiMesiPensione92.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "MesiPensione92")
            EtiMesida92.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "Mesida92")
            EtiMesiPartTime.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "MesiPartTime")
            EtiAnniPartTime.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "AnniPartTime")
            EtiAnniPensione95.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "AnniPensione95")
            EtiMesiPensione95.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "MesiPensione95")


            EtiEtaAnniPensione.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "EtaAnniFineAnno")
            EtiEtaMesiPensione.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "EtaMesiFineAnno")
            EtiTipoPensione.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "TipoCalcoloPensione")

            ' Unlike the other bindings, the two date bindings pass True for formatting, so the
            ' binding's type conversion formats the date values into the label text.
            EtiDataContributivo.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "DataInizioContributivo", True)
            EtiDataCessazioneAttività.DataBindings.Add("Text", VbAvvioPensione.dscalcoli.Tables("DatiCalcolati"), "DataCessazione", True)

        Catch ex As Exception
            ' A binding failure is reported with a caption naming this step, and the form still
            ' opens, with some labels left unbound.
            MostraErrore(ex, "Carica Tabella Dati Sup", "")
        End Try

        ' The tooltips are set outside the Try block, so they are applied even when a binding step
        ' above has failed.
        TTTabellaSup.SetToolTip(EtiAnniBuon, "Anni Utili alla buonuscita")
        TTTabellaSup.SetToolTip(EtiMesiConvenzionaliBuon, "Mesi convenzionali buonuscita")
        TTTabellaSup.SetToolTip(EtiEtaAnniPensione, "Anni utili alla pensione alla data di pensionamento")

        TTTabellaSup.SetToolTip(EtiAnniPartTime, "Anni da detrarre per il part time ")
        TTTabellaSup.SetToolTip(EtiMesiPartTime, "Mesi da detrarre per il part time ")

        TTTabellaSup.SetToolTip(EtiAnniPensione92, "Anni utili alla pensione posseduti nel 1992")
        TTTabellaSup.SetToolTip(EtiMesiPensione92, "Mesi utili alla pensione posseduti nel 1992")

        TTTabellaSup.SetToolTip(EtiAnniPensione95, "Anni utili alla pensione posseduti alla fine del 1995")
        TTTabellaSup.SetToolTip(EtiMesiPensione95, "Anni utili alla pensione posseduti alla fine del 1995")

        TTTabellaSup.SetToolTip(EtiAnniPensione, "Anni utili alla pensione, (Calcolati con riferimento  a fine anno)")
        TTTabellaSup.SetToolTip(EtiEtaMesiPensione, "")
        TTTabellaSup.SetToolTip(EtiAnniPensioneFineAnno, "Anni utili alla pensione, (Calcolati con riferimento  a fine anno)")
        TTTabellaSup.SetToolTip(EtiMesiPensioneFineAnno, " Mesi utili alla pensione  (Calcolati con riferimento a fine anno)")

        TTTabellaSup.SetToolTip(EtiAnniPensione, "Anni utili alla pensione, (Calcolati alla data della domanda)")
        TTTabellaSup.SetToolTip(EtiEtaAnniPensione, "Età ANNI al momento della pensione, (Calcolata a fine anno)")
        TTTabellaSup.SetToolTip(EtiEtaMesiPensione, "Età MESI al momento della pensione, (Calcolata a fine anno)")
        TTTabellaSup.SetToolTip(EtiMesida92, "Numero di mesi su cui calcolare gli importi medi")

        TTTabellaSup.SetToolTip(EtiTipoPensione, "Tipo calcolo pensione: R retributivo, M: Misto, C: Contributivo, T tutto contributivo")
        TTTabellaSup.SetToolTip(EtiDataContributivo, "Data di scelta calcolo pensione con il metodo contributivo")
        TTTabellaSup.SetToolTip(EtiFlagPartTime, "Si  part time  No  part time")
        TTTabellaSup.SetToolTip(EtiFlagOrfanoDiGuerra, "Orfani di guerra ")
        TTTabellaSup.SetToolTip(EtiDataCessazioneAttività, "Data cessazione Attività -- Data licenziamento")
    End Sub

    ''' <summary>
    ''' InitializeComponent must run before anything else touches the controls, because the Load
    ''' handler binds labels that it creates.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
