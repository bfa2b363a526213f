' Routes clicks from the main window's menu items and command buttons to the program's dialog
' forms, choosing the form by the sender's Name in a Select Case. Each handler is wired through a
' Handles list, so adding a control needs both an entry in that list and a matching Case string.
' The input handlers first call ControllaValiditaValori and stop when it returns False;
' ApriDatiInput then calls AggiornaCarriera once the modal dialog has closed. The print handler
' either fills a ClsStampa from the shared data sets in VbAvvioPensione or opens a print preview
' for one of the form's PrintDocument objects.
Imports System.Data.SqlClient


Partial Public Class MdiFrmBase
  Inherits Form

#Region "UTILITY DI BASE"

  ''' <summary>
  ''' Apre i quadri in immissione con la Carriera Completa 
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub ApriInquadramenti(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuInquadramento96.Click, CmdInquadro96.Click,
    MnuRicostruzioneCarriera.Click, CmdRicostruzioneCarriera.Click, CmdTemporizzazione.Click, MnuCambioMansione.Click,
    MnuPosizioniEconomicheATA.Click, CmdPosizioniEconomicheATA.Click, MnuDGSATemporizzazione.Click, MnuDGSARicostruzioneCarriera.Click,
    CmdConfronta.Click, MnuDirigente_DataIniziale.Click, MnuDirigenti_Stipendi.Click

    ' The validity check runs before any dialog is opened; when it fails the handler returns here
    ' without showing any message of its own.
    If ControllaValiditaValori() = False Then Exit Sub
    '******************** Verifica che siano compilate le date di base  ***********
    Try
      ' sender is typed as Object, so its name is read late-bound at run time; a name that matches
      ' no Case falls through and nothing is opened.
      Select Case sender.name
        Case "MnuInquadramento96", "CmdInquadro96"
          ' CDate reads "1/1/1996" as 1 January in both day-first and month-first cultures; only
          ' dates strictly after it are refused, so 1 January 1996 itself still opens the form.
          If (VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) > CDate("1/1/1996") Then
            MsgBox("La data di immissione in ruolo è troppo recente", MsgBoxStyle.Exclamation, "Attenzione")
          Else
            FrmInquadramento96.ShowDialog()
          End If
        Case "MnuRicostruzioneCarriera", "CmdRicostruzioneCarriera"
          ' The comparison is strict, so an entry date of 1 January 1983 passes, while 31 December
          ' 1982 shows the warning.
          If (VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) < CDate("1/1/1983") Then
            MsgBox("La ricostruzione funziona per date di immissioni in ruolo dopo 1982", MsgBoxStyle.Exclamation, "Attenzione")
          Else
            FrmImmissioneRuolo.ShowDialog()
          End If
        Case "MnuCambioMansione", "CmdTemporizzazione"
          FrmInquadramentoCambioMansione.ShowDialog()
        Case "MnuDGSATemporizzazione"
          FrmDSGATemporizzazione_2000.ShowDialog()
        Case "CmdPosizioniEconomicheATA", "MnuPosizioniEconomicheATA"   ' ATA
          ' Only mansion codes 1, 2, 17, 18, 19 and 23 open the form; code 20, for example, falls
          ' to Case Else and gets the warning.
          Select Case VbAvvioPensione.DatiAnagrafe.CodiceMansione
            Case 1, 2, 17 To 19, 23
              FrmPosizioneEconomica.ShowDialog()
            Case Else
              MsgBox("Per questa mansione non è previsto il compenso posizione economica", MsgBoxStyle.Exclamation, "Attenzione")
          End Select
        Case "MnuDGSARicostruzioneCarriera"
          ' This dialog opens only while FlagProva is True; otherwise the user is told the panel
          ' is not active.
          If Not VbAvvioPensione.FlagProva Then
            MsgBox("Attenzione: quadro non attivo" & vbCrLf & " Per notizie scrivere a supporto@esempio.example", MsgBoxStyle.Exclamation, "Attenzione")
          Else
            FrmDGSARicostruzioneCarriera.ShowDialog()
          End If
        Case "CmdConfronta"
          FrmConfrontoPensione.ShowDialog()
        Case "MnuDirigente_DataIniziale"
          FrmDirigente_DataIniziale.ShowDialog()
        Case "MnuDirigenti_Stipendi"
          FrmDirigenti_Stipendi.ShowDialog()
      End Select
    Catch ex As Exception
      ' Any exception raised while opening the dialogs above ends here, so a failed form load does
      ' not reach the caller.
      MostraErrore(ex, 0, "Carica Form")
    End Try
  End Sub
  ''' <summary>
  ''' Opens the data-entry dialogs, then recomputes the career after the modal dialog returns.
  ''' </summary>
  Private Sub ApriDatiInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuTipoPensione.Click, MnuUtiliStipendio.Click, MnuUtiliPensione.Click, MnuServiziPreruolo.Click,
    MnuEmolumenti.Click, CmdUtiliPensione.Click, CmdUtiliStipendi.Click, CmdEmolumenti.Click
    ' A failed check also skips the career update at the end of the method.
    If ControllaValiditaValori() = False Then Exit Sub
    Select Case sender.name
      Case "CmdEmolumenti", "MnuEmolumenti"
        Try
          FrmEmolumenti.ShowDialog()
        Catch eccEm As Exception
          MostraErrore(eccEm, eccEm.StackTrace, "ApriDatiInput")
        End Try
      Case "MnuUtiliPensione", "CmdUtiliPensione"
        If ControllaValiditaValori() Then FrmServiziUtiliPensione.ShowDialog()
      Case "MnuUtiliStipendio", "CmdUtiliStipendi"
        ' Code 31 only produces a warning; execution goes on and the service dialog still opens
        ' after it.
        If VbAvvioPensione.DatiAnagrafe.CodiceMansione = 31 Then MsgBox("Per queste mansioni necessario utilizzare gli emolumenti", MsgBoxStyle.Critical, "Attenzione")
        If ControllaValiditaValori() Then
          Try
            FrmServiziRuolo.ShowDialog()
          Catch eccSR As Exception
            MostraErrore(eccSR, "Apre servizi Ruolo")
          End Try
        End If
      Case "MnuServiziPreruolo"
        ' Only an economic entry date after 1 January 1950 is accepted; the literal "01/01/1950"
        ' reads the same in day-first and month-first formats.
        If Not IsNothing(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica) And VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica > CDate("01/01/1950") Then
          FrmServiziPreruolo.ShowDialog()
        Else
          MsgBox("La data di Immissione economica è errata oppure è nulla", MsgBoxStyle.Critical, "Attenzione")
        End If
      Case "MnuTipoPensione"
        FrmTipoPensione.ShowDialog()
    End Select

    ' Placed after End Select, this runs for every case, once ShowDialog has returned; the status
    ' bar is refreshed only when AggiornaCarriera returns True.
    If AggiornaCarriera() Then
      AggiornaBarraStato()
      MsgBar()
    Else
      MsgBar("Carriera non Aggiornata")
    End If


  End Sub
  ''' <summary>
  ''' Maps each summary command to a tab index of FrmResoconti: 0 career, 1 salary, 2 pension, 3
  ''' severance.
  ''' </summary>
  Private Sub ApriQuadriInResoconto(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuStipendio.Click, MnuCarriera.Click, MnuPensione.Click, MnuBuonuscita.Click,
    CmdQuadroBuonuscita.Click, CmdQuadroPensione.Click, CmdQuadroStipendio.Click, CmdQuadroCarriera.Click
    ' CStr turns the late-bound Name into a String before it is matched.
    Select Case CStr(sender.name)
      Case "MnuCarriera", "CmdQuadroCarriera"
        FrmResoconti.TabTabelle.SelectedIndex = 0
      Case "MnuStipendio", "CmdQuadroStipendio"
        FrmResoconti.TabTabelle.SelectedIndex = 1
      Case "MnuPensione", "CmdQuadroPensione"
        FrmResoconti.TabTabelle.SelectedIndex = 2
      Case "MnuBuonuscita", "CmdQuadroBuonuscita"
        FrmResoconti.TabTabelle.SelectedIndex = 3
      Case Else
        MsgBox("Comando non presente", MsgBoxStyle.Critical, "Attenzione")
    End Select

  End Sub
  ''' <summary>
  ''' Opens summary and projection forms; unlike ApriDatiInput it runs neither the validity check
  ''' nor the career update.
  ''' </summary>
  Private Sub MnuQuadri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuRiepilogoTFR.Click,
    MnuRiepilogoGiorniOre.Click, MnuRiepilogoStipendi.Click, MnuRiepilogoPensione.Click, CmdPrevisioni.Click,
    MnuDatiInizialiCarriera.Click, CmdVaria.Click, MnuPrevisione.Click, MnuPensioneTipoInpdap.Click, MnuDatePensioneVecchiaia.Click,
     MnuRiepilogoStipendiMensili.Click, MnuRiepilogoStipendiAnnuali.Click, CmdRicongiunzione.Click
    Select Case sender.name
      Case "MnuRiepilogoGiorniOre"
        FrmRiepilogoGiorniOre.ShowDialog()
      Case "MnuRiepilogoStipendi"
        FrmRiepilogoStipendi.ShowDialog()
      Case "MnuRiepilogoStipendiMensili"
        FrmRiepilogoStipendiMensili.ShowDialog()
      Case "MnuRiepilogoStipendiAnnuali"
        FrmRiepilogoStipendiPerAnno.ShowDialog()
      Case "MnuRiepilogoTFR"
        FrmRiepilogoTFR.ShowDialog()
      Case "MnuRiepilogoPensione"
        FrmRiepilogoPensione.ShowDialog()
      Case "MnuDatePensioneVecchiaia"
        FrmDatePensionamento.ShowDialog()
      Case "MnuPensioneTipoInpdap"
        ' The INPDAP view needs at least one row in the Pensione table, so the pension calculation
        ' has to be done first.
        If VbAvvioPensione.DsPensione.Pensione.Rows.Count > 0 Then
          FrmPensioneIndpdap.ShowDialog()
        Else
          MsgBox("Effettuare prima il calcolo della pensione", MsgBoxStyle.Critical, "Attenzione")
        End If
      Case "MnuDatiInizialiCarriera"
        ' CmdInserisci is hidden before the modal display of the initial-data form.
        FrmDatiInizialiInput.CmdInserisci.Visible = False
        FrmDatiInizialiInput.ShowDialog()
      Case "CmdPrevisioni", "MnuPrevisione"
        ' Same 1950 rule as for the pre-role services, here built with DateSerial so it does not
        ' depend on how a date string is parsed.
        If Not IsNothing(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica) And VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica > DateSerial(1950, 1, 1) Then
          FrmPrevisioni.ShowDialog()
        Else
          MsgBox("La data di Immissione economica è errata oppure è nulla", MsgBoxStyle.Critical, "Attenzione")
        End If
      Case "CmdVaria"
        FrmVaria.Dock = DockStyle.Bottom
        ' Show is modeless, unlike the other cases, so FrmVaria stays open beside the main window,
        ' docked to the bottom.
        FrmVaria.Show()
      Case "CmdRicongiunzione"
        FrmRicongiunzione.ShowDialog()
      Case Else
        MsgBox("Comando non presente", MsgBoxStyle.Critical, "Attenzione")
    End Select
  End Sub
  ''' <summary>
  ''' Builds the print job for the chosen item from the data already held in memory for the current
  ''' worker.
  ''' </summary>
  Private Sub MnuStampe_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuStampaGriglia.Click, MnuStampaCarriera.Click, MnuStampaUtiliPensione.Click, MnuStampaPensioneEBuonuscita.Click,
     MnuStampaStipendio.Click, MNUStampaTFS.Click, MnuStampaSeriviziPreruolo.Click
    Try
      'E' un click su un Comando Select Case oppure è un click su un MenuItem
      Dim Stp As ClsStampa = New ClsStampa
      Stp.Anagrafe = VbAvvioPensione.DatiAnagrafe
      Dim StrCodLav As String
      ' Single quotes in the worker code are doubled so that a code like O'B stays a valid
      ' DataTable filter; with no wildcard characters, LIKE acts as an equality test.
      StrCodLav = "codicelavoratore like '" & Replace(VbAvvioPensione.DatiAnagrafe.CodiceDipende, "'", "''") & "'"
      Select Case sender.name
        Case "MnuStampaSeriviziPreruolo"    ' crea una tabella per le stampe 
          Dim ty() As DataRow = VbAvvioPensione.DsArcPensDip.Tables("ServiziPreRuolo").Select(StrCodLav)
          If ty.Length > 0 Then
            Dim tn As DataTable = New DataTable
            ' CopyToDataTable yields a separate table, so the years, months and days written below
            ' do not touch the rows in DsArcPensDip; it throws on an empty source, which is why
            ' the length is tested first.
            tn = ty.CopyToDataTable()
            For Each rma As Object In tn.Rows
              ' aggiunge gli anni
              Dim dAnni As Integer = 0 : Dim dMesi As Integer = 0 : Dim dGiorni As Integer = 0
              Dim dIniz As Date = CDate(rma!DataInizio) : Dim dFine As Date = CDate(rma("DataFine"))
              ' CalcDiffDate fills the three ByRef counters with the span between the start and
              ' end dates of the row.
              CalcDiffDate(dIniz, dFine, dAnni, dMesi, dGiorni, True)
              ' The ServiziPreRuolo schema must contain the Anni, Mesi and Giorni columns, or this
              ' assignment throws.
              rma("Anni") = dAnni : rma("Mesi") = dMesi : rma("Giorni") = dGiorni
            Next
            Dim Srp As ClsStampaPreruolo = New ClsStampaPreruolo
            Srp.TabellaDati = tn
            Srp.Nometabella = "CarrieraPreruolo"
          Else
            MsgBox("Nessun dato in memoria Impossibile Stampare", MsgBoxStyle.Critical, "Attenzione") : Exit Sub
          End If
        Case "MnuStampaUtiliPensione"   ' Gestito a parte
          Dim ty() As DataRow = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Select(StrCodLav)
          ' Clone copies only the schema, so with no matching rows the print still gets an empty
          ' table with the right columns.
          Dim tn As DataTable = VbAvvioPensione.DsArcPensDip.Tables("DatiPeriodiPensione").Clone

          If ty.Length > 0 Then tn = ty.CopyToDataTable()
          If VbAvvioPensione.DsCalcoli.DatiUtiliPensione.Rows.Count > 0 Then
            ' Only the first row of DatiUtiliPensione is handed to the print object.
            Stp.RigaDatiUtiliPensione = VbAvvioPensione.DsCalcoli.DatiUtiliPensione.Rows(0)
            Stp.TabellaDati = tn
            Stp.Nometabella = "StampaDatiUtiliPensione"
          Else : MsgBox("Errore: Dati Utili Pensione non presenti", MsgBoxStyle.Critical, "Attenzione")
          End If

        Case "MnuStampaStipendio"
          ' When the table is empty, the exception thrown in the Else branch is caught at the end
          ' of the method and shown with the "Stampa" caption.
          If VbAvvioPensione.DsCalcoli.StipendioMese.Rows.Count > 0 Then
            Stp.TabellaDati = VbAvvioPensione.DsCalcoli.StipendioMese
            Stp.Nometabella = "StipendioMese"
          Else : Throw New Exception("Manca il calcolo dello stipendio")
          End If
        Case "MNUStampaTFS"
          If VbAvvioPensione.DsResoconti.TFS.Rows.Count > 0 Then
            Stp.TabellaDati = VbAvvioPensione.DsResoconti.TFS
            ' The TFS print takes both the TFS and the TFR tables.
            Stp.TabellaDati_2 = VbAvvioPensione.DsResoconti.TFR
            Stp.Nometabella = "CalcolaTFS"
          Else : Throw New Exception("Manca il calcolo del TFS")
          End If
        Case "MnuStampaCarriera"
          If VbAvvioPensione.DsCarriera.DatiCarriera.Rows.Count > 0 Then
            ' The career print takes the grid on FrmResoconti, so it prints what that grid shows;
            ' DatiCarriera is only checked for rows.
            Stp.GrigliaDati = FrmResoconti.GrdCarriera
            Stp.Nometabella = "StampaCarriera"
          Else : MsgBox("Errore: Dati Carriera non presenti", MsgBoxStyle.Critical, "Attenzione") : Exit Sub
          End If
        Case "MnuStampaPensioneEBuonuscita"
          If VbAvvioPensione.DsPensione.Pensione.Rows.Count = 0 Then MsgBox("Errore: Dati non presenti in memoria", MsgBoxStyle.Critical, "Attenzione") : Exit Sub
          Dim Dlp As ClsPrintPreviewDialogSelectPrinter = New ClsPrintPreviewDialogSelectPrinter
          With StampaPensioneBuonuscita
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " Pensione e Buonuscita "
            ' StampaPensioneBuonuscita_StampaPagina draws the pages when the preview renders the
            ' document.
            AddHandler StampaPensioneBuonuscita.PrintPage, AddressOf StampaPensioneBuonuscita_StampaPagina
          End With
          Dlp.Document = Me.StampaPensioneBuonuscita
          Dlp.ShowDialog()
          ' The preview has already been shown and closed, so the method returns here.
          Exit Sub
        Case "MnuStampaGriglia" ' Invia al preview contenitore
          Dim dlgPP As New ClsPrintPreviewDialogSelectPrinter()
          Dim DocPrint As Printing.PrintDocument = Me.StampaTabella
          With DocPrint
            .PrinterSettings = DocumentoCampione.PrinterSettings
            ' The page settings are cloned so that the landscape and margin changes below apply
            ' only to StampaTabella and not to DocumentoCampione.
            .DefaultPageSettings = CType(DocumentoCampione.DefaultPageSettings.Clone(), Printing.PageSettings)
            .DefaultPageSettings.Landscape = True
            ' Margins are in hundredths of an inch: 15 gives 0.15 inch at the sides and 40 gives
            ' 0.4 inch at the top and bottom.
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
            .DocumentName = "Stampa Corpo Dati Griglia"
          End With
          dlgPP.Document = Me.StampaTabella
          dlgPP.ShowDialog()
        Case Else
          MsgBox("Comando non presente", MsgBoxStyle.Critical, "Attenzione") : Exit Sub
      End Select

    Catch ecc As Exception
      ' Errors from any case, including the exceptions thrown above, are shown here with the
      ' "Stampa" caption.
      MostraErrore(ecc, "Stampa")
    End Try
  End Sub
#End Region

End Class
