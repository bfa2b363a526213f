' A form that collects years and months of service for the 1996 grading and keeps them in one
' shared ClsInquadramento96 instance, calling Ricalcola after each change. Values reach that
' instance in two ways: the career button copies what the initial-data dialog left in
' DatiInserimento, and direct typing in the text boxes is parsed by Valore_Cambiato. The role
' combo is bound to the TabMansione table, and its code is copied into the calculator whenever the
' selection changes. The Inquadro96 table is cleared on load and before each new set of initial
' data, and printing lays out all report items on a single page.
Option Explicit On

Imports Pensioni_2024.VbStampaFunzioni
Partial Public Class FrmInquadramento96
 Inherits System.Windows.Forms.Form
#Region " Codice generato da Progettazione Windows Form "


    ''' <summary>
    ''' InizializzaBinding must run after InitializeComponent because it configures controls created
    ''' there; any exception that still escapes is shown in a critical message box, and the form is
    ''' constructed anyway.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Try
            InizializzaBinding()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")


        End Try

    End Sub
#End Region
#Region "Istruzioni Centralizzate"
    ''' <summary>
    ''' A single calculator instance is shared by every handler on the form; its properties keep
    ''' their values between edits for as long as the form lives and are not reset on Load.
    ''' </summary>
    Dim C_Inquadramento96 As New ClsInquadramento96
#End Region
    ''' <summary>
    ''' Setting Text here raises TextChanged, but Valore_Cambiato ignores unfocused senders, so
    ''' these resets neither write into the calculator nor trigger a recalculation.
    ''' </summary>
    Private Sub FrmInquadramento96_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtAnniEconomici.Text = ""
        TxtAnniGiuridici.Text = ""


        TxtMesiEconomici.Text = ""
        TxtMesiGiuridici.Text = ""
        VbInquadramenti.DsInquadramenti.Tables("Inquadro96").Clear()

    End Sub
#Region " Funzioni Private      "
    ''' <summary>
    ''' With On Error active, a failure on any statement jumps to L1, where ShowError reports it and
    ''' Resume Next continues with the statement after the one that failed.
    ''' </summary>
    Public Sub InizializzaBinding()
        On Error GoTo L1
        CmbTipoMansione.DataSource = VbAvvioPensione.DsArcPensDip.Tables("TabMansione")
        CmbTipoMansione.DisplayMember = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").Columns("NomeMansione").ToString
        CmbTipoMansione.ValueMember = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").Columns("CodiceMansione").ToString
        ' Assigning SelectedValue, like the DataSource assignment above, raises
        ' SelectedIndexChanged; at construction time the combo is not focused, so the handler only
        ' stores the role code and does not recalculate.
        CmbTipoMansione.SelectedValue = CShort(VbAvvioPensione.DatiAnagrafe.CodiceMansione)
        Exit Sub
        EtiClasse95.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "anni95")
        EtiAnniComplessivi.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "AnniComplessivi")
        EtiAnniGiuridEcon.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "AnniGiuridEcon")
        Etiannimancanti.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "annimancanti")
        EtiAnniNellaClasse.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "anninellaclasse")
        EtiAnniSoloEcon.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "AnniSoloEcon")
        Eticlasse96.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "classe96")
        EtiClasseSuccessiva.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "ClasseSuccessiva")
        EtiMesiComplessivi.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "MesiComplessivi")
        EtiMesiComplessivi96.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "MesiComplessivi96")
        EtiMesiComplessivi97.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "MesiComplessivi97")
        EtiMesiGiuridEcon.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "MesiGiuridEcon")
        EtiMesiMaturati96.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "MesiMaturati96")
        EtiMesiMaturati97.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "MesiMaturati97")
        EtiMesiSoloEcon.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "MesiSoloEcon")
        Etioreaggiornamento.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "oreaggiornamento")
        Etiprossimocambio.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "DataProssimocambio", True)

        EtiAumeni95.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Aumenti95", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiIncremento96.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Incremento96", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiIncremento97.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Incremento97", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiFunz95.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Funz95", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiAdpersona.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "AdPersonaAnnuale", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiAdpersonaMensile.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "AdPersonaMensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiRateo96.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Rateo96Annuale", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiRateo96Mensile.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Rateo96Mensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiRateo97.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Rateo97Annuale", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiRateo97Mensile.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Rateo97Mensile", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStip95.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Stip95", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtiStip96.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "Stip96", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtistipTot95.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "stipTot95", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        EtistipTot96.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("Inquadro96"), "stipTot96", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
        MsgBar("Binding Tabella Iscritti")
        Exit Sub
L1:
        ShowError()

        Resume Next
    End Sub



#End Region
#Region "Controlla Valore Testo"

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Marks the caller on the dialog with "1" and sets the reference date to 31 December 1995
    ''' before opening the dialog modally, so both are in place when the dialog starts.
    ''' </summary>
    Private Sub CmdDatiInizialiCarriera_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdDatiInizialiCarriera.Click
        FrmDatiInizialiInput.EtiChiamante.Text = "1"
        DatiInserimento.DataRiferimento = #12/31/1995#

        FrmDatiInizialiInput.ShowDialog()

        ' Runs however the dialog was closed: old results are cleared, and the years and months
        ' the dialog left in DatiInserimento are copied into the calculator.
        VbInquadramenti.DsInquadramenti.Tables("Inquadro96").Clear()


        C_Inquadramento96.AnniEconomici = DatiInserimento.AnniEcon
        C_Inquadramento96.AnniGiuridici = DatiInserimento.AnniGiur

        ' The current combo value is reapplied so the calculator uses the role shown on screen
        ' together with the new years and months.
        C_Inquadramento96.CodiceMansione = CmbTipoMansione.SelectedValue

        C_Inquadramento96.MesiEconomici = DatiInserimento.MesiEcon
        C_Inquadramento96.MesiGiuridici = DatiInserimento.MesiGiur

        AggiornaCaselleTesto()

        ' By now every input property has been set, so the recalculation sees the complete data
        ' set from the dialog.
        Ricalcola()

    End Sub

#End Region
#Region "Varia i valori del testo"
    ''' <summary>
    ''' The role code is read late-bound from the selected row and stored as text. Only a
    ''' user-driven change, with the combo focused, triggers a recalculation; programmatic
    ''' selections just store the code.
    ''' </summary>
    Private Sub CmbTipoMansione_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTipoMansione.SelectedIndexChanged
        C_Inquadramento96.CodiceMansione = sender.SelectedItem("CodiceMansione").ToString
        If sender.focused = False Then Exit Sub
        Ricalcola()

    End Sub
    ''' <summary>
    ''' Shared handler for six boxes, routed by control name. The focus guard means only typing by
    ''' the user is processed, not text set from code.
    ''' </summary>
    Private Sub Valore_Cambiato(ByVal sender As Object, ByVal e As System.EventArgs) _
  Handles TxtMesiEconomici.TextChanged, TxtMesiGiuridici.TextChanged, _
        TxtMesiFunzione.TextChanged, TxtAnniEconomici.TextChanged, _
        TxtAnniFunzione.TextChanged, TxtAnniGiuridici.TextChanged

        If sender.Focused = False Then
            Exit Sub
        End If
        Try

            ' chiamo la funzione per verificare che il dato inserito sia numerico 
            ' e assegnare il valore alla variabile cetralizzata

            Select Case sender.name

                Case "TxtAnniEconomici"

                    ' Single.Parse follows the current culture: "12" gives 12.0, while an empty
                    ' box or "1a" raises FormatException.
                    C_Inquadramento96.AnniEconomici = Single.Parse(sender.Text)

                Case "TxtAnniFunzione"

                    C_Inquadramento96.AnniFunzione = Single.Parse(sender.Text)

                Case "TxtAnniGiuridici"

                    C_Inquadramento96.AnniGiuridici = Single.Parse(sender.Text)

                Case "TxtMesiEconomici"

                    C_Inquadramento96.MesiEconomici = Single.Parse(sender.Text)

                Case "TxtMesiFunzione"

                    C_Inquadramento96.MesiFunzione = Single.Parse(sender.Text)

                Case "TxtMesiGiuridici"

                    C_Inquadramento96.MesiGiuridici = Single.Parse(sender.Text)

                Case Else
                    ' Reached only if a box is added to the Handles list but not to this Select;
                    ' the button the user picks is ignored.
                    MsgBox("Manca controllo " & sender.name, MsgBoxStyle.OkCancel, "Attenzione")

            End Select

        Catch exF As FormatException

            ' On bad input the status line reports it and the field is set to ValoreErrato, so the
            ' calculator does not keep the previous number. The full error dialog appears only for
            ' text longer than two characters, so short partial entries such as "1x" only update
            ' the status line.
            EtiMsg("Il dato inseriro è errato, Valori non aggiornati", , MdiFrmBase)

            AssegnaValoreErratoCasellaTesto_Punto(sender, C_Inquadramento96)

            If sender.text.Length > 2 Then
                MostraErrore(exF, "Inserimento Dati")
            End If

        Catch exCo As ConstraintException

            MostraErrore(exCo, "Calcola Valori Punto")

        Catch exIo As InvalidCastException

            ' A cast failure is reported only when the text has more than one character.
            If sender.text.Length > 1 Then
                ShowError()
            End If

        Catch ex As Exception

            MostraErrore(ex, "Calcola Valori Punto")

        End Try

        ' Runs after every handled exception as well, so results are recomputed even when a field
        ' was just set to ValoreErrato.
        Ricalcola()


    End Sub
    ''' <summary>
    ''' Mirrors the Select in Valore_Cambiato case by case; a new input box has to be added to both
    ''' lists, or it falls into the warning branch.
    ''' </summary>
    Friend Sub AssegnaValoreErratoCasellaTesto_Punto(ByVal sender As Object, ByRef ClasseCorrente As Object, Optional ByVal EffettuaCalcolo As Boolean = True)
        Select Case sender.name

            Case "TxtAnniEconomici"

                C_Inquadramento96.AnniEconomici = C_Inquadramento96.ValoreErrato

            Case "TxtAnniFunzione"

                C_Inquadramento96.AnniFunzione = C_Inquadramento96.ValoreErrato

            Case "TxtAnniGiuridici"

                C_Inquadramento96.AnniGiuridici = C_Inquadramento96.ValoreErrato

            Case "TxtMesiEconomici"

                C_Inquadramento96.MesiEconomici = C_Inquadramento96.ValoreErrato

            Case "TxtMesiFunzione"

                C_Inquadramento96.MesiFunzione = C_Inquadramento96.ValoreErrato

            Case "TxtMesiGiuridici"

                C_Inquadramento96.MesiGiuridici = C_Inquadramento96.ValoreErrato

            Case Else
                MsgBox("Manca controllo " & sender.name, , "Attenzione : Assegna Valore errato")

        End Select



    End Sub

#End Region

    Private Sub Calcola(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        Ricalcola()
    End Sub
    ''' <summary>
    ''' Printer and page settings are copied from DocumentoCampione. Removing the handler before
    ''' adding it keeps exactly one subscription, so repeated clicks do not draw the page several
    ''' times.
    ''' </summary>
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim Stampante As New ClsPrintPreviewDialogSelectPrinter
        With StampaInquadramento96
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        End With
        RemoveHandler StampaInquadramento96.PrintPage, AddressOf StampaInquadramento96_StampaPagina
        AddHandler StampaInquadramento96.PrintPage, AddressOf StampaInquadramento96_StampaPagina
        Stampante.Document = StampaInquadramento96
        Stampante.ShowDialog()
        Exit Sub

    End Sub
    ''' <summary>
    ''' A single print document is kept for the form's lifetime and reused by every print request.
    ''' </summary>
    Private StampaInquadramento96 As New Printing.PrintDocument
    ''' <summary>
    ''' The array bounds give 26, 76 and 8 elements. The report helpers fill DatiIniziali and
    ''' TabellaPrincipale, while StampaNotaBene receives the page arguments e directly.
    ''' </summary>
    Private Sub StampaInquadramento96_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' **** Inizio Stampa ****
        Dim DatiIniziali(25) As TipoDatiStampa, TabellaPrincipale(75) As TipoDatiStampa, notaBene(7) As TipoDatiStampa
        Dim i As Integer, count As Integer
        Dim ElDatoTemp As TipoDatiStampa
        count = 0

        RptInizioReport(DatiIniziali, "Inquadramento 96" _
                        , "Trattamento economico, spettante in applicazione del CCNL del comparto scuola sottoscritto il 04.08.1995")

        RptInquadro96(TabellaPrincipale)
        StampaNotaBene(notaBene, e)
        ' ** Lancio stampa
        For i = 1 To DatiIniziali.Count - 1
            ' The loops start at index 1, so element 0 of each array is never printed. For
            ' DatiIniziali, Count is 26, so i runs from 1 to 25.
            ElDatoTemp = DatiIniziali(i)
            ' A string comparison with "" is true only for non-empty names (Nothing compares equal
            ' to ""), so unused slots are skipped.
            If ElDatoTemp.Nome > "" Then
                StampaTestoCor(ElDatoTemp, e)
            End If
        Next

        For i = 1 To TabellaPrincipale.Count - 1
            ElDatoTemp = TabellaPrincipale(i)
            If ElDatoTemp.Nome > "" Then
                StampaTestoCor(ElDatoTemp, e)

            End If
        Next

        ' Every item is drawn on this one page, and the document ends after it.
        e.HasMorePages = False
        Exit Sub
    End Sub
End Class
