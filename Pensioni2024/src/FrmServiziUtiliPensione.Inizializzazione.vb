' Sets up and opens the form where the useful service periods for a pension and its TFS/TFR are
' entered. The constructor runs the setup routines and lines up the cessation-date labels. The
' Load handler reads the shared DatiAnagrafe record, makes sure its dependent code is stored,
' fills the cessation selectors, loads the data, recalculates and fills the labels and the status
' bar. Both catch any exception and report it through MostraErrore instead of throwing it.
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Color
Imports System.Drawing.Printing
Imports System.Drawing.Text.TextRenderer

Partial Public Class FrmServiziUtiliPensione

    Inherits System.Windows.Forms.Form

    Public WithEvents BarraStato As System.Windows.Forms.StatusBar

    Public WithEvents Messaggio As System.Windows.Forms.StatusBarPanel

    Public WithEvents Quota As System.Windows.Forms.StatusBarPanel

    Private C_CalcoliDatiUtili As New ClsPensione_CalcoloDatiUtili

    Private C_DatePensionamento As New ClsDatePensionamento

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The three setup calls run in this order; a failure in any of them skips the rest,
        ' including the label alignment, and is only reported.
        Try
            CreaCaselleTesto()

            CreaTabellaPerDatiUtili()

            InizializzaBinding()

            ' Each label takes the row of the option button; the calculated one also takes the
            ' month combo's column.
            EtiDataCessazioneCalcolata.Location = New Point(CmbMeseCessazioneLavoro.Location.X, OpzDataCessazioneFornita.Location.Y)
            EtiDataCessazioneFornita.Location = New Point(EtiDataCessazioneFornita.Location.X, OpzDataCessazioneFornita.Location.Y)

        Catch ex As Exception
            MostraErrore(ex, "Genera Quadro Datiutili Pensione", "")

        End Try
    End Sub

    Private Sub FrmServiziUtiliPensione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The print button is shown only when FlagProva is set.
        If FlagProva Then
            CmdStampaQuadro.Visible = True
        Else
            CmdStampaQuadro.Visible = False
        End If

        Try
            EtiAnniInferioriMinimo.Text = "Anni utili alla pensione" & vbCrLf & "Inferiori al minimo (20)"

            EtiAnniInferioriMinimo.Visible = False

            CkInserisci.Checked = False

            ' An empty code becomes "Nessuno", so the lookup and the save always get a non-empty
            ' code; a code not yet stored is saved with an empty string and zero.
            If DatiAnagrafe.CodiceDipende = "" Then
                DatiAnagrafe.CodiceDipende = "Nessuno"
            End If
            Dim Dipende As String
            Dipende = DatiAnagrafe.CodiceDipende
            MsgBar("Controlla se è memorizzato, se non è stato memorizzato si memorizza (codice nessuno)", 0)

            If Not ControllaMemorizzazioneCodice(Dipende) Then
                SalvaDipende(Dipende, "", 0)
            End If

            'Inizializza le selezioni dell'anno e mese di cessazione
            AggiornaCmbAnnoCessazione()

            CmbMeseCessazioneLavoro.SelectedIndex = DatiAnagrafe.MeseCessazioneFornito(True)

            CmbAnnoCessazioneLavoro.Text = DatiAnagrafe.AnnoCessazioneFornito(True)

            If DatiAnagrafe.FlagDataCessazioneFornita(True) Then
                OpzDataCessazioneFornita.Checked = True
            Else
                OpzDataCessazioneCalcolata.Checked = True
            End If

            AggiornaOpzioneCessazione()

            EtiDataCessazioneCalcolata.Text = DatiAnagrafe.DataCessazioneCalcolata

            ' The provided date is the first day of the following month minus one day; for
            ' example, year 2024 and value 5 give DateSerial(2024, 6, 1), so the label shows 31
            ' May 2024.
            EtiDataCessazioneFornita.Text = DateSerial(Convert.ToInt16(DatiAnagrafe.AnnoCessazioneFornito(True)), Convert.ToInt16(DatiAnagrafe.MeseCessazioneFornito(True)) + 1, 1).AddDays(-1)
            ' A cessation date not after DataErrata is looked up again; a negative age at that
            ' date moves CAV_Eta's following date to it.
            If (DatiAnagrafe.DataCessazioneLavoro <= DataErrata) Then
                DatiAnagrafe.TrovaDataCessazioneLavoro()
            End If
            If DatiAnagrafe.EtaAnniDataCessazione < 0 Then CAV_Eta.DataSuccessiva(True) = DatiAnagrafe.DataCessazioneLavoro


            CkPartTime.Checked = DatiAnagrafe.CkPartTimeP

            ' The data is loaded before Ricalcola, so the recalculation works on the loaded
            ' values.
            CaricaDatiUtiliPensione()
            Ricalcola()
            If IsDate(DatiAnagrafe.DataImmissioneEconomica) Then
                EtiDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomica
            End If

            EtiDataPensione.Text = DatiAnagrafe.DataPensione.ToShortDateString

            AggiornaEtichetta(CAV_Eta.AnniFineAnno, EtiEtaAnniFineAnno, 0)
            AggiornaEtichetta(CAV_Eta.MesiFineAnno, EtiEtaMesiFineAnno, 0)

            ' Hiring before 1 January 2001 selects the TFS text; any later date selects TFR.
            If DatiAnagrafe.DataImmissioneGiuridica < #1/1/2001# Then
                EtiSpiega.Text = "Assunzione precedente al 01/01/2001, regime di TFS"
            Else
                EtiSpiega.Text = "Assunzione Successiva al 01/01/2001, regime di TFR"

            End If
            BarraStato.Panels("Messaggio").Text = "Immettere i dati utili al calcolo della pensione e del TFS/TFR"
            BarraStato.Panels("CodiceDipende").Text = DatiAnagrafe.CodiceDipende

        Catch Ex As Exception
            MostraErrore(Ex, "Apre quadro Servizi Utili Pensione", "")

        End Try
    End Sub

    Private TbDatiUtiliPensione As New DataTable

    Private StampaDatiUtiliPensione As New PrintDocument

    ''' <summary>
    ''' Each array has 16 boxes, indexed 0 to 15.
    ''' </summary>
    Friend TxtAnni(15) As TextBox
    Friend TxtMesi(15) As TextBox
    Friend TxtGiorni(15) As TextBox

End Class
