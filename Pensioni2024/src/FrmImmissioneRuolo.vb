''' <summary>
''' A form for editing the entry dates, the confirmation date, the pre-service period and the
''' military period of one employee's career, which recalculates the career after each edit and
''' saves the result into the ServiziRuolo table. The constructor binds the grid to a sorted view of
''' DsCarriera.CarrieraRuolo, and Load passes that table to the shared DatiAnagrafe.C_Carriera
''' before filling the controls. Each edit handler writes the typed value into DatiAnagrafe or
''' C_Carriera and then calls Ricalcola, which runs CalcolaCarriera, AggiornaEtichette and
''' CalcolaStipendiCarriera in that order. CmdInserisci replaces the stored rows for the worker with
''' the recalculated ones, and the table printout keeps its page state in static counters across
''' PrintPage calls.
''' </summary>
Public Class FrmImmissioneRuolo
    Dim CodiceMotivo As Integer

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' View over the CarrieraRuolo table, shared by the grid and by CmdStampa. Its sort order sets
    ''' the order of the rows on screen and in the snapshot passed for printing.
    ''' </summary>
    Private _DvCarriera As New DataView

    Public Sub New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le istruzioni di inizializzazione dopo la chiamata a InitializeComponent

        Try
            ' A binding failure is shown in a message box instead of being thrown, so the form is
            ' still built.
            InizializzaBinding()

        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    Sub InizializzaBinding()

        _DvCarriera.Table = DsCarriera.CarrieraRuolo
        ' Rows on the same DataCorrente are ordered by AnniGiuridici.
        _DvCarriera.Sort = "DataCorrente ASC, AnniGiuridici ASC"

        MsgBar("Binding Immissioni in ruolo", 0)

        CmbMansione.DisplayMember = "NomeMansione"
        CmbMansione.ValueMember = "CodiceMansione"
        ' DataSource is set after DisplayMember and ValueMember, so the list is bound once with
        ' both member names already in place.
        CmbMansione.DataSource = DsArcPensDip.Tables("TabMansione")

        ' Only the designer-defined columns are shown. Because the grid reads a view over
        ' CarrieraRuolo, rows recalculated into that table appear without rebinding.
        GrdDipende.AutoGenerateColumns = False
        GrdDipende.DataSource = _DvCarriera

        MsgBar("", 0)

    End Sub

    Private Sub FrmImmissioneRuolo_Load(sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        MsgBar("Carico Dati", 0)
        CkCalcoloMetodoCassazione.Checked = False
        'Carica dati anagrafe
        Try
            ' Any failure in this late-bound comparison, for example when nothing is selected, is
            ' swallowed, and only the warning is skipped.
            If FrmAnagrafe.CmbMansione.SelectedValue <> DatiAnagrafe.CodiceMansione(True).ToString Then
                MsgBox("Attenzione la mansione della carriera è diversa da quella del quadro anagrafe", MsgBoxStyle.Critical, "Attenzione")
            End If
        Catch ex As Exception
        End Try
        MsgBar("", 0)


        'propaga alla carriera
        DatiAnagrafe.C_Carriera.TabellaCarriera = DsCarriera.CarrieraRuolo


        ' A stored confirmation date earlier than the juridical entry date is replaced by the
        ' default that TrovaDataConfermaInRuoloPredefinita returns for the employee's mansione
        ' code.
        If DatiAnagrafe.C_Carriera.DataConfermainruolo < DatiAnagrafe.DataImmissioneGiuridica Then
            DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita(True) = DatiAnagrafe.C_Carriera.TrovaDataConfermaInRuoloPredefinita(DatiAnagrafe.CodiceMansione(True))


        End If

        MsgBarra("Aggiorna Controlli Testo", 0, Me)

        ' Filling the controls raises TextChanged on unfocused boxes. The handlers ignore those
        ' events, so the single explicit Ricalcola below is the one that runs.
        AggiornaControlli()

        Ricalcola()

    End Sub

    Private Sub CambioValore(sender As Object, ByVal e As EventArgs) Handles MtxtDataCalcoloRicostruzione.TextChanged, TxtAnniMilitare.TextChanged, TxtAnniPreruolo.TextChanged, TxtGiorniMIlitare.TextChanged,
        TxtGiorniPreruolo.TextChanged, TxtMesiMilitare.TextChanged, TxtMesiPreruolo.TextChanged, MTxtDataConfermaRuolo.TextChanged, CkCalcoloMetodoCassazione.CheckedChanged
        ' Programmatic Text changes, from AggiornaControlli, CmdCalcolaPreruolo or CambioDate
        ' writing into another box, come from unfocused controls. They exit here, so they cause no
        ' write-back and no recalculation.
        If sender.focused = False Then Exit Sub
        ' Handles the two date boxes. If the assignment throws, for example on a partly typed
        ' masked date, the catch resets the calculation date to empty and the confirmation date to
        ' its default for the mansione.
        Try
            Select Case sender.name
                Case "MtxtDataCalcoloRicostruzione"
                    DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione = MtxtDataCalcoloRicostruzione.Text
                Case "MTxtDataConfermaRuolo"
                    DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita(True) = MTxtDataConfermaRuolo.Text
            End Select

        Catch ex As Exception
            Select Case sender.name
                Case "MtxtDataCalcoloRicostruzione"
                    DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione = ""
                Case "MTxtDataConfermaRuolo"
                    DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita(True) = DatiAnagrafe.C_Carriera.TrovaDataConfermaInRuoloPredefinita(DatiAnagrafe.CodiceMansione(True))
            End Select
        End Try

        ' Handles the numeric boxes. Val reads only the leading number, so "3a" stores 3 and an
        ' empty box stores 0. If the property assignment throws, that field is set to 0, or to
        ' False for the checkbox.
        Try
            Select Case sender.name
                Case "TxtAnniPreruolo"
                    DatiAnagrafe.C_Carriera.AnniPreruolo(True) = Val(sender.text)
                Case "TxtMesiPreruolo"
                    DatiAnagrafe.C_Carriera.MesiPreruolo(True) = Val(sender.text)
                Case "TxtGiorniPreruolo"
                    DatiAnagrafe.C_Carriera.GiorniPreruolo(True) = Val(sender.text)
                Case "TxtAnniMilitare"
                    DatiAnagrafe.C_Carriera.AnniMilitare(True) = Val(sender.text)
                Case "TxtMesiMilitare"
                    DatiAnagrafe.C_Carriera.MesiMilitare(True) = Val(sender.text)
                Case "TxtGiorniMIlitare"
                    DatiAnagrafe.C_Carriera.GiorniMilitare(True) = Val(sender.text)
                Case "CkCalcoloMetodoCassazione"
                    ' The CheckState enum value is passed as it stands: Unchecked is 0 and Checked
                    ' is 1.
                    DatiAnagrafe.C_Carriera.CkCalcoloMetodoCassazione(False) = CkCalcoloMetodoCassazione.CheckState
            End Select
        Catch ex As Exception
            Select Case sender.name
                Case "TxtAnniPreruolo"
                    DatiAnagrafe.C_Carriera.AnniPreruolo(True) = 0
                Case "TxtMesiPreruolo"
                    DatiAnagrafe.C_Carriera.MesiPreruolo(True) = 0
                Case "TxtGiorniPreruolo"
                    DatiAnagrafe.C_Carriera.GiorniPreruolo(True) = 0
                Case "TxtAnniMilitare"
                    DatiAnagrafe.C_Carriera.AnniMilitare(True) = 0
                Case "TxtMesiMilitare"
                    DatiAnagrafe.C_Carriera.MesiMilitare(True) = 0
                Case "TxtGiorniMIlitare"
                    DatiAnagrafe.C_Carriera.GiorniMilitare(True) = 0
                Case "CkCalcoloMetodoCassazione"
                    DatiAnagrafe.C_Carriera.CkCalcoloMetodoCassazione(False) = False

            End Select

        End Try

        ' This status text is computed before the recalculation. When the initial grading is done,
        ' AggiornaEtichette then replaces it with C_Carriera.Messaggio.
        If DatiAnagrafe.C_Carriera.InquadramentoInizialeEffettuato = False Then
            BarraStato.Panels("DatoErrore").Text = DatiAnagrafe.C_Carriera.DatoErrore
        Else
            BarraStato.Panels("DatoErrore").Text = ""
        End If
        Ricalcola()
    End Sub
    ''' <summary>
    ''' The confirmation-date box also triggers this handler, but it matches neither branch and
    ''' exits at the final Else. Its value is handled in CambioValore.
    ''' </summary>
    Private Sub CambioDate(sender As Object, ByVal e As EventArgs) Handles MtxtDataImmissioneEconomica.TextChanged, MtxtDataImmissioneGiuridica.TextChanged, MTxtDataConfermaRuolo.TextChanged

        Dim Errore As String

        Errore = ""
        If sender.focused = False Then Exit Sub
        If MtxtDataImmissioneGiuridica.Focused Then
            Try


                ' A date later than the DataErrata sentinel is copied to FrmAnagrafe. An economic
                ' date earlier than the new juridical date is raised to it in both forms, so the
                ' economic date is never left before the juridical one.
                DatiAnagrafe.DataImmissioneGiuridicaP = MtxtDataImmissioneGiuridica.Text
                If DatiAnagrafe.DataImmissioneGiuridica > DatiAnagrafe.DataErrata Then
                    FrmAnagrafe.MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString

                    If DatiAnagrafe.DataImmissioneEconomica < DatiAnagrafe.DataImmissioneGiuridica Then
                        DatiAnagrafe.DataImmissioneEconomicaP = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
                        MtxtDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomicaP
                        FrmAnagrafe.MtxtDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomicaP
                    End If
                End If

                ' Runs whatever the validity check found, so FrmAnagrafe always shows the date
                ' that DatiAnagrafe now holds.
                FrmAnagrafe.MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
                ' A failed consistency check only warns the user; the recalculation below still
                ' runs.
                If Not DatiAnagrafe.ControllaEsattezzaDateImmissione() Then

                    MsgBox(DatiAnagrafe.DatoErrore, MsgBoxStyle.Critical, "Attenzione")
                End If
            Catch ex As Exception
                ' A conversion error leaves the status message and skips the recalculation
                ' entirely.
                MsgBar("Errore nelle date", 0)
                Exit Sub
            End Try

        ElseIf MtxtDataImmissioneEconomica.Focused Then
            Try
                ' Mirror of the juridical branch: an economic date earlier than the juridical date
                ' pulls the juridical date down to it. Example: juridical 10 March, economic typed
                ' as 1 March, so both become 1 March.
                DatiAnagrafe.DataImmissioneEconomicaP = MtxtDataImmissioneEconomica.Text
                If DatiAnagrafe.DataImmissioneEconomica > DatiAnagrafe.DataErrata Then
                    If DatiAnagrafe.DataImmissioneEconomica < DatiAnagrafe.DataImmissioneGiuridica Then
                        DatiAnagrafe.DataImmissioneGiuridicaP = DatiAnagrafe.DataImmissioneEconomica.ToShortDateString
                        MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridicaP
                    End If
                    FrmAnagrafe.MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
                End If
                FrmAnagrafe.MtxtDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomica.ToShortDateString
                If Not DatiAnagrafe.ControllaEsattezzaDateImmissione() Then

                    MsgBox(DatiAnagrafe.DatoErrore, MsgBoxStyle.Critical, "Attenzione")
                End If
            Catch ex As Exception
                MsgBar("Errore nelle date", 0)
                Exit Sub
            End Try
        Else
            ' Any other focused sender, such as the confirmation-date box, stops here.
            Exit Sub
        End If

        Try
            If DatiAnagrafe.C_Carriera.InquadramentoInizialeEffettuato = False Then
                BarraStato.Panels("DatoErrore").Text = DatiAnagrafe.C_Carriera.DatoErrore
            Else
                BarraStato.Panels("DatoErrore").Text = ""
            End If

            Ricalcola()
        Catch ex As Exception
            MsgBar("Errore nelle date", 0)
        End Try
    End Sub


    Private Sub CmdCalcola_Click(sender As Object, ByVal e As EventArgs) Handles CmdCalcola.Click
        Ricalcola()

    End Sub


    ''' <summary>
    ''' Checks that there is data, a worker code and, if the user confirms a mismatch, the mansione.
    ''' Makes sure the worker is stored, deletes and saves away the worker's old ServiziRuolo rows,
    ''' adds one row per career row, may add a code-110 row, and then saves and refreshes the
    ''' career.
    ''' </summary>
    Private Sub CmdInserisci_Click(sender As Object, ByVal e As EventArgs) Handles CmdInserisci.Click

        Dim Risposta As Int32

        'Controlla che siano memorizzabili i dati

        If VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo").Rows.Count = 0 Then
            ' Nothing is saved when CarrieraRuolo has no rows.
            MsgBox("Impossibile memorizzare dati mancanti", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        If DatiAnagrafe.CodiceDipende = "" Then
            MsgBox("Impossibile memorizzare fornire il codice del dipendente", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub


        End If
        ' A mansione that differs from the anagrafe one is only a warning; OK carries on with the
        ' save.
        If CmbMansione.SelectedValue <> DatiAnagrafe.CodiceMansione(True) Then
            If MsgBox("Attenzione la mansione della carriera è diversa da quella del quadro anagrafe, continuo?", MsgBoxStyle.OkCancel, "Attenzione") = MsgBoxResult.Cancel Then Exit Sub
        End If
        'elimina le variazioni carriera già presenti

        Dim CodiceDipendeSelezionato As String = DatiAnagrafe.CodiceDipende
        ' The worker record is saved with SalvaDipende before any ServiziRuolo rows are written
        ' for that code.
        If ControllaMemorizzazioneCodice(CodiceDipendeSelezionato) = False Then
            SalvaDipende(CodiceDipendeSelezionato, "", 0)
        End If

        ' Single quotes in the code are doubled so that they cannot end the filter's string
        ' literal.
        Dim filter As String = "CodiceLavoratore like '" & CodiceDipendeSelezionato.Replace("'", "''") & "'"
        Dim lavoratori As DataRow() = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(filter)
        If lavoratori.Length > 0 Then
            Dim messaggio As String

            messaggio = "Dato presente in memoria," & Chr(13) & Chr(10)
            messaggio &= " la memorizzazione cancella tutti i dati memorizzati" & Chr(13) & Chr(10)
            messaggio &= "Proseguo?"
            ' Declining cancels the whole save, and no existing rows are touched.
            Risposta = MsgBox(messaggio, vbYesNo, "Attenzione")
            If Risposta <> vbYes Then
                MsgBox("Inserimento annullato", vbInformation, "Attenzione")
                Exit Sub
            End If

            ' Delete marks each row as Deleted, so the adapter's Update below sends one delete per
            ' row.
            For Each filtered As DataRow In VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(filter)

                Try
                    filtered.Delete()
                Catch ex As Exception
                    ShowError()
                End Try
            Next
            Try
                Try
                    VbAvvioPensione.CnPensDip.Open()
                    ' On any failure RejectChanges restores the deleted rows locally and the save
                    ' stops. The Finally block closes the connection on every path, including
                    ' these Exit Sub calls.
                    VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")
                Catch eDup As DuplicateNameException
                    MostraErrore(eDup, "", "")
                    VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").RejectChanges()
                    Exit Sub
                Catch eDbConc As System.Exception
                    MostraErrore(eDbConc, "", "")
                    VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").RejectChanges()
                    Exit Sub

                End Try
            Finally
                VbAvvioPensione.CnPensDip.Close()
            End Try
            VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").AcceptChanges()
        End If

        ' Copies every career row except those with code 105. A row whose code is null also fails
        ' both comparisons and is skipped.
        For Each riga As DataRow In DsCarriera.Tables("CarrieraRuolo").Select("CodiceMotivazione > 105  or CodiceMotivazione < 105 ")


            Try
                ' A constraint or other error on one row is reported, and the loop goes on with
                ' the remaining rows.
                Dim newRowImmissione As DataRow = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").NewRow()
                newRowImmissione("CodiceLavoratore") = riga("CodiceDipende")
                newRowImmissione("DataInizio") = riga("DataCorrente")
                newRowImmissione("CodiceMansione") = riga("MansioneSTipendio")
                newRowImmissione("Codicemotivazione") = riga("CodiceMotivazione")
                newRowImmissione("OrarioSvolto") = riga("OreFatte")
                newRowImmissione("AnnoClasseStipendio") = riga("AnnoClassestip")
                newRowImmissione("posizionestipendio") = riga("ScattoStip")
                newRowImmissione("importoadpersonam") = riga("AdPersonam")
                newRowImmissione("importoadpersonam") = riga("AdPersonam")
                newRowImmissione("NomeClasseStipendio") = riga("NomeClasseStip")
                newRowImmissione("AnnoClasseStipendio") = riga("AnnoClasseStip")
                newRowImmissione("importoaggiuntivopensione") = 0
                VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Add(newRowImmissione)

            Catch ECV As System.Data.InvalidConstraintException
                MostraErrore(ECV, "Inserimento dati, Duplicazione Riga", "")

            Catch ex As Exception
                MostraErrore(ex, "Inserimento dati", "")
            End Try
        Next

        Try
            ' A code-110 row is added at the day after the cut-off date literal only when no
            ' career row falls on that day, rows with codes 101 and 104 both exist, no code-110
            ' row exists, the 101 row is dated before the cut-off and the 104 row after it. The
            ' new row copies class, position, mansione and hours from the 101 row, with zero extra
            ' hours and zero ad personam amount.
            Dim vistaRuolo As New DataView(DsCarriera.Tables("CarrieraRuolo"))
            vistaRuolo.Sort = " dataCorrente  ASC"
            Dim indice As Int32 = vistaRuolo.Find(#12/31/1995#.AddDays(1))
            If indice < 0 Then
                ' After re-sorting by code, Find returns indices into this new order, which is the
                ' order the vistaRuolo(...) reads below use. In a view sorted by code, every 104
                ' row comes after every 101 row, so indiceUltima > IndicePrima holds whenever both
                ' codes are present.
                vistaRuolo.Sort = " CodiceMotivazione  ASC"
                Dim IndicePrima As Int32 = vistaRuolo.Find(101)
                Dim indiceUltima As Int32 = vistaRuolo.Find(104)
                Dim IndiceTrasformazione As Int32 = vistaRuolo.Find(110)
                If IndicePrima >= 0 And indiceUltima > IndicePrima And IndiceTrasformazione < 0 Then

                    If CDate(vistaRuolo(IndicePrima)("Datacorrente")) < #12/31/1995# And CDate(vistaRuolo(indiceUltima)("DataCorrente")) > #12/31/1995# Then
                        Dim ricostruzione As DataRow = VbAvvioPensione.DsArcPensDip.ServiziRuolo.NewRow()
                        ricostruzione("CodiceLavoratore") = vistaRuolo(IndicePrima)("CodiceDipende")
                        ricostruzione("CodiceMotivazione") = 110
                        ricostruzione("DataInizio") = #12/31/1995#.AddDays(1)
                        ricostruzione("NomeClasseStipendio") = vistaRuolo(IndicePrima)("NomeClasseStip")
                        ricostruzione("AnnoClasseStipendio") = vistaRuolo(IndicePrima)("AnnoClasseStip")
                        ricostruzione("PosizioneStipendio") = vistaRuolo(IndicePrima)("ScattoStip")
                        ricostruzione("NomeMansione") = vistaRuolo(IndicePrima)("Mansione")
                        ricostruzione("CodiceMansione") = vistaRuolo(IndicePrima)("MansioneStipendio")
                        ricostruzione("OrarioSvolto") = vistaRuolo(IndicePrima)("OreFatte")
                        ricostruzione("OreAggiuntive") = 0
                        ricostruzione("ImportoAdPersonam") = 0
                        ' The row is added only to ServiziRuolo; CarrieraRuolo is left unchanged.
                        VbAvvioPensione.DsArcPensDip.ServiziRuolo.Rows.Add(ricostruzione)
                    End If
                End If

            End If

        Catch ex As Exception
            MostraErrore(ex, "Carriera:Aggiunge riga inizio 1996", "")

        End Try

        Try

            Try
                VbAvvioPensione.CnPensDip.Open()
                ' Sends the inserts. On failure the method exits before AcceptChanges and
                ' AggiornaCarriera, and the connection is still closed in Finally.
                VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")
            Catch eDup As DuplicateNameException
                MostraErrore(eDup, "", "")
                Exit Sub
            Catch eDbConc As System.Exception
                MostraErrore(eDbConc, "", "")
                Exit Sub

            End Try
        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try

        VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").AcceptChanges()
        ' Reached only after both the deletions and the insertions have been saved.
        AggiornaCarriera()
    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click

        Dim ArticoliDaStampare As New ClsStampaRicostruzione
        With ArticoliDaStampare
            .Carriera = DatiAnagrafe
            ' ToTable takes a snapshot of the rows as they stand, in the view's
            ' DataCorrente/AnniGiuridici order.
            .TabellaDati = _DvCarriera.ToTable
            .Nometabella = "StampaRicostruzioneCarriera"

        End With


    End Sub

    ''' <summary>
    ''' PrintPage runs once per page. The static counters keep the page number and the next start
    ''' row between calls, and they reset on the last page so the next job starts again at page 1,
    ''' row 0.
    ''' </summary>
    Private Sub StampaTabella_PrintPage(sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage
        Static PaginaStampa As Int32
        Static RigaPartenza As Int32

        Dim TabellaStamp As New StampaDataGridView(GrdDipende)
        Dim RigaFin As Int32 = GrdDipende.Rows.Count
        Dim FontIntestazione As System.Drawing.Font = GrdDipende.DefaultCellStyle.Font


        Dim rigaIniziale As Int32
        StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        PaginaStampa = PaginaStampa + 1
        rigaIniziale = RigaPartenza

        TabellaStamp.RigaIniziale = rigaIniziale

        TabellaStamp.Draw(e)
        ' The row where this page stopped becomes the start row of the next page.
        RigaPartenza = TabellaStamp.RigaFinale
        Dim posizionefinY As Single

        Dim PosizioneFinX As Integer
        posizionefinY = FoglioStampa.PosiYFin()
        Dim DifY As Single
        DifY = 4
        ' The page number goes 4 units below the table's bottom edge (FoglioStampa.PosiYFin) and
        ' 260 units right of its left edge, both converted by TrasformainCentPollici.
        posizionefinY = posizionefinY + TrasformainCentPollici(DifY)
        Dim liminesin As Single = FoglioStampa.PosiXIn()
        Dim diflimx As Single = 260

        PosizioneFinX = liminesin + TrasformainCentPollici(diflimx)
        e.Graphics.DrawString("Pagina n." & PaginaStampa, FontIntestazione, Brushes.Black, PosizioneFinX, posizionefinY)

        ' Example: with 50 grid rows, RigaFin - 1 is 49. A RigaFinale of 30 asks for another page;
        ' a RigaFinale of 49 ends the job.
        If RigaPartenza < RigaFin - 1 Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            RigaPartenza = 0
            PaginaStampa = 0
        End If
    End Sub

    ''' <summary>
    ''' On Error Resume Next skips any failing line, such as a CDate on an unset value, and goes on.
    ''' The date boxes are cleared first, so a date that fails the check or the conversion leaves
    ''' its box empty. Dates are shown only when later than the DataErrata sentinel.
    ''' </summary>
    Friend Sub AggiornaControlli()
        On Error Resume Next

        MtxtDataImmissioneGiuridica.Text = ""
        MtxtDataImmissioneEconomica.Text = ""
        MTxtDataConfermaRuolo.Text = ""
        MtxtDataCalcoloRicostruzione.Text = ""
        If CDate(DatiAnagrafe.C_Carriera.DataImmissioneGiuridica(True)) > DatiAnagrafe.C_Carriera.DataErrata Then MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.C_Carriera.DataImmissioneGiuridica(True)
        If CDate(DatiAnagrafe.C_Carriera.DataImmissioneEconomica(True)) > DatiAnagrafe.C_Carriera.DataErrata Then MtxtDataImmissioneEconomica.Text = DatiAnagrafe.C_Carriera.DataImmissioneEconomica(True)
        If CDate(DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione) > DatiAnagrafe.DataErrata Then MtxtDataCalcoloRicostruzione.Text = DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione
        If DatiAnagrafe.C_Carriera.DataConfermainruolo > DatiAnagrafe.DataErrata Then MTxtDataConfermaRuolo.Text = DatiAnagrafe.C_Carriera.DataConfermainruolo
        TxtAnniPreruolo.Text = DatiAnagrafe.C_Carriera.AnniPreruolo(True)
        TxtMesiPreruolo.Text = DatiAnagrafe.C_Carriera.MesiPreruolo(True)
        TxtGiorniPreruolo.Text = DatiAnagrafe.C_Carriera.GiorniPreruolo(True)
        TxtAnniMilitare.Text = DatiAnagrafe.AnniMilitare
        TxtMesiMilitare.Text = DatiAnagrafe.MesiMilitare
        TxtGiorniMIlitare.Text = DatiAnagrafe.GiorniMilitare
        ' The list's CodiceMansione column is Short: the value is given in that type to match.
        CmbMansione.SelectedValue = CShort(DatiAnagrafe.CodiceMansione(True))

    End Sub

    ''' <summary>
    ''' Shows the computed periods only after the initial grading is done; otherwise the period
    ''' labels are blanked. The status panel is written only in the first branch.
    ''' </summary>
    Private Sub AggiornaEtichette()


        If DatiAnagrafe.C_Carriera.InquadramentoInizialeEffettuato Then
            EtiDataConfermaRuolo.Text = DatiAnagrafe.C_Carriera.DataConfermainruolo
            EtiAnniPreRuoloGiur.Text = DatiAnagrafe.C_Carriera.AnniPreRuoloGiur
            EtiMesiPreRuoloGiur.Text = DatiAnagrafe.C_Carriera.MesiPreRuoloGiur
            EtiGiorniPreRuoloGiur.Text = DatiAnagrafe.C_Carriera.GiorniPreRuoloGiur.ToString
            EtiAnniPreRuoloEcon.Text = DatiAnagrafe.C_Carriera.AnniPreRuoloEcon.ToString
            EtiMesiPreRuoloEcon.Text = DatiAnagrafe.C_Carriera.MesiPreRuoloEcon.ToString
            EtiGiorniPreRuoloEcon.Text = DatiAnagrafe.C_Carriera.GiorniPreRuoloEcon.ToString
            EtiAnniRuolo.Text = DatiAnagrafe.C_Carriera.AnniRuolo.ToString
            EtiMesiRuolo.Text = DatiAnagrafe.C_Carriera.MesiRuolo.ToString
            EtiGiorniRuolo.Text = DatiAnagrafe.C_Carriera.GiorniRuolo.ToString
            EtiAnniTotaleConfermaRuolo.Text = DatiAnagrafe.C_Carriera.AnniGiuridiciConfermaRuolo.ToString
            EtiMesiTotaleConfermaRuolo.Text = DatiAnagrafe.C_Carriera.MesiGiuridiciConfermaRuolo.ToString
            EtiGiorniTotaleConfermaRuolo.Text = DatiAnagrafe.C_Carriera.GiorniGiuridiciConfermaRuolo.ToString
            EtiClasseAssegnataConfermaRuolo.Text = DatiAnagrafe.C_Carriera.NomeClasseAssegnataRicostruzione
            EtiAnniAssegnatiConfermaRuolo.Text = DatiAnagrafe.C_Carriera.ClasseAssegnataRicostruzione.ToString
            BarraStato.Panels("DatoErrore").Text = DatiAnagrafe.C_Carriera.Messaggio
        Else
            EtiAnniPreRuoloGiur.Text = ""
            EtiMesiPreRuoloGiur.Text = ""
            EtiGiorniPreRuoloGiur.Text = ""
            EtiAnniPreRuoloEcon.Text = ""
            EtiMesiPreRuoloEcon.Text = ""
            EtiGiorniPreRuoloEcon.Text = ""
            EtiAnniRuolo.Text = ""
            EtiMesiRuolo.Text = ""
            EtiGiorniRuolo.Text = ""
            EtiAnniTotaleConfermaRuolo.Text = ""
            EtiMesiTotaleConfermaRuolo.Text = ""
            EtiGiorniTotaleConfermaRuolo.Text = ""
            EtiClasseAssegnataConfermaRuolo.Text = ""
            EtiAnniAssegnatiConfermaRuolo.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Copies the printer and page settings from DocumentoCampione, sets landscape and margins in
    ''' hundredths of an inch, then opens the preview. The preview drives StampaTabella_PrintPage
    ''' once per page.
    ''' </summary>
    Private Sub CmdStampaTabella_Click(sender As Object, ByVal e As EventArgs) Handles CmdStampaTabella.Click
        Dim CpdVisualizzazione As Int32

        CpdVisualizzazione = 0
        Dim MostraDialogoImposta As New ClsPrintPreviewDialogSelectPrinter


        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40

        End With

        MostraDialogoImposta.Document = StampaTabella
        MostraDialogoImposta.ShowDialog()

    End Sub
    ''' <summary>
    ''' The order matters: the career is calculated before the labels read its results, and salaries
    ''' are calculated after. On an exception the status bar keeps the message of the last step
    ''' reached, since "Pronto" is never set.
    ''' </summary>
    Private Sub Ricalcola()

        Try


            MsgBarra("Calcola Carriera", 1, Me)

            DatiAnagrafe.C_Carriera.CalcolaCarriera()

            MsgBarra("Aggiorno le etichette", 1, Me)
            AggiornaEtichette()

            MsgBarra("Calcolo Stipendi Carriera", 1, Me)

            DatiAnagrafe.C_Carriera.CalcolaStipendiCarriera()
            MsgBarra("Pronto", 0, Me)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Aggiorna Etchette")
        End Try
    End Sub


    Private Sub CmdStipendiCarriera_Click(sender As Object, ByVal e As EventArgs) Handles CmdStipendiCarriera.Click

        ' Modal, so this form waits until the salary form closes.
        FrmStipendiCarriera.ShowDialog()

    End Sub

    Private Sub CmdCalcolaPreruolo_Click(sender As Object, e As EventArgs) Handles CmdCalcolaPreruolo.Click
        ' Once the modal dialog closes, the pre-service boxes are reloaded from C_Carriera. The
        ' resulting TextChanged events come from unfocused boxes and are ignored, so the explicit
        ' Ricalcola below applies the new values.
        FrmCalcolaPreruoloUtile_Pensione.ShowDialog()
        TxtGiorniPreruolo.Text = DatiAnagrafe.C_Carriera.GiorniPreruolo(True)
        TxtMesiPreruolo.Text = DatiAnagrafe.C_Carriera.MesiPreruolo(True)
        TxtAnniPreruolo.Text = DatiAnagrafe.C_Carriera.AnniPreruolo(True)

        Ricalcola()

    End Sub
End Class
