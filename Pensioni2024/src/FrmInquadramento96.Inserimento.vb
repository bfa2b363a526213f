' Saves the result of the 1996 salary reclassification held by C_Inquadramento96 into the
' ServiziRuolo table, and keeps the form's labels and text boxes in step with that calculation.
' Ricalcola runs the calculation, reports its error text and refreshes the labels on every path.
' CmdInserisci_Click then needs a completed calculation, an employee code and a hiring date before
' 1996. It replaces that employee's existing ServiziRuolo rows with up to four dated rows and
' writes them to the database through DaServiziRuolo. AggiornaCaselleTesto copies the calculator's
' years, months and job code back into the input controls.
Partial Public Class FrmInquadramento96
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Writes a chain of rows ordered by date: a base row on 1 Jan 1996 (motive 110), an optional row
  ''' on 1 Jul 1996 (139), an optional row on 1 Jan 1997 (140), and a closing row at the next class
  ''' change (100). The ad personam amount builds up across the optional rows. With AdpersonaMensile
  ''' 10, Rateo96Mensile 5 and Rateo97Mensile 3, the rows carry 10, 15 and 18, and the closing row
  ''' carries 0.
  ''' </summary>
  Private Sub CmdInserisci_Click(sender As System.Object, e As System.EventArgs) Handles CmdInserisci.Click
    ' Any runtime error jumps to ErrExit, which shows it and resumes at the following statement,
    ' so a failure does not stop the rest of the method.
    On Error GoTo ErrExit
    Dim StrChiave As String
    Dim NumRighe As Integer
    Dim Da As Integer
    Dim NewRow As DataRow
    Dim RowEnd As DataRow

    ' The stored amounts come straight from the calculator, so nothing is saved unless Ricalcola
    ' or an equivalent call has just succeeded.
    If Not C_Inquadramento96.CalcoloEffettuato Then
      MsgBox("Impossibile memorizzare dati mancanti", vbCritical, "Attenzione")
      Exit Sub

    End If

    If VbAvvioPensione.DatiAnagrafe.CodiceDipende = "" Then
      MsgBox("Impossibile memorizzare fornire il codice del dipendente", vbCritical, "Attenzione")
      Exit Sub
    End If

    ' Adding one day to 31 Dec 1995 gives 1 Jan 1996, so any hiring date from that day onward is
    ' rejected.
    If DateValue(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) >= #12/31/1995#.AddDays(1.0#) Then
      MsgBox("Impossibile memorizzare la data  di immissione in ruolo deve essere precedente alla fine del 1995", vbCritical, "Attenzione")
      Exit Sub

    End If

    StrChiave = VbAvvioPensione.DatiAnagrafe.CodiceDipende

    ' When ControllaMemorizzazioneCodice returns False, the employee is first stored through
    ' SalvaDipende with an empty second argument and zero.
    If ControllaMemorizzazioneCodice(StrChiave) = False Then

      SalvaDipende(StrChiave, "", 0)

    End If

    Dim DataInvio As Date

    ' 1 Jan 1996 is the start date of the base row written below.
    DataInvio = #12/31/1995#

    DataInvio = DataInvio.AddDays(1.0#)


    Dim Mansione As Integer = CmbTipoMansione.SelectedValue

    Dim Qualifica As String = ""

    Dim Liv_Dir As String = ""

    ' After this call Da is read as the hours worked for the chosen job. A value of zero or less
    ' stops the save before any row is touched.
    DatiMansione(Mansione, Qualifica, Da, Liv_Dir)

    Select Case Da
      Case Is <= 0
        MsgBox("Impossibile memorizzare non è stato indicato l'orario svolto", vbCritical, "Attenzione")
        Exit Sub

      Case Else
    End Select

    ' Doubling single quotes keeps a quote in the code inside the filter literal. LIKE without a
    ' wildcard matches the whole code.
    Dim StrSelect As String = "CodiceLavoratore like '" & StrChiave.Replace("'", "''") & "'"

    Dim Righeopereaggiuntive() As DataRow = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(StrSelect)

    ' If the employee already has rows, the user must confirm. Answering No returns with the table
    ' unchanged.
    If Righeopereaggiuntive.Length > 0 Then
      Dim StrDomanda As String

      Dim Risp As Integer


      StrDomanda = "Dato presente in memoria," & vbCrLf

      StrDomanda = StrDomanda & " la memorizzazione cancella i dati utili allo stipendio" & vbCrLf

      StrDomanda = StrDomanda & "Proseguo?"

      Risp = MsgBox(StrDomanda, vbYesNo, "Attenzione")

      If Risp <> vbYes Then
        MsgBox("Inserimento annullato", vbInformation, "Attenzione")
        Exit Sub

      End If

      Dim MyRowCancel() As DataRow

      MyRowCancel = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(StrSelect)

      ' Delete only marks each row as Deleted. The later Update turns these marks into database
      ' deletes, in the same call that inserts the new rows.
      For Each RowEnd In MyRowCancel
        RowEnd.Delete()
      Next RowEnd

    Else
      ' non esiste chiave
    End If

    Dim ImportoAdpersona As Decimal
    Dim ImportoAggiuntivoPensione As Decimal
    Dim AnnoClasse As Integer
    Dim NomeClasse As String
    Dim Posizione As Integer

    ' The base row takes the class assigned for 1996, position 0 and no extra pension amount. The
    ' same class and amounts are repeated on the optional rows.
    ImportoAdpersona = C_Inquadramento96.AdpersonaMensile

    AnnoClasse = C_Inquadramento96.AnnoClasse96Assegnata

    NomeClasse = C_Inquadramento96.NomeClasse96Assegnata

    Posizione = 0

    ImportoAggiuntivoPensione = 0

    NewRow = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").NewRow()

    NewRow.Item("CodiceLavoratore") = StrChiave
    NewRow.Item("DataInizio") = DataInvio
    NewRow.Item("CodiceMansione") = CmbTipoMansione.SelectedValue
    NewRow.Item("Codicemotivazione") = 110
    NewRow.Item("OrarioSvolto") = Da
    NewRow.Item("AnnoClasseStipendio") = AnnoClasse
    NewRow.Item("NomeClasseStipendio") = NomeClasse
    NewRow.Item("posizionestipendio") = Posizione
    NewRow.Item("importoadpersonam") = ImportoAdpersona
    NewRow.Item("importoaggiuntivopensione") = ImportoAggiuntivoPensione

    VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Add(NewRow)

    ' This row is written only when the 1996 annual rate is positive. Its ad personam amount is
    ' the base amount plus the 1996 monthly rate.
    If C_Inquadramento96.Rateo96Annuale > 0 Then
      Dim NewRowRateo96 As DataRow

      NewRowRateo96 = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").NewRow()

      DataInvio = DateSerial(1996, 7, 1)
      ImportoAdpersona += C_Inquadramento96.Rateo96Mensile

      NewRowRateo96.Item("CodiceLavoratore") = StrChiave
      NewRowRateo96.Item("DataInizio") = DataInvio
      NewRowRateo96.Item("CodiceMansione") = CmbTipoMansione.SelectedValue
      NewRowRateo96.Item("Codicemotivazione") = 139
      NewRowRateo96.Item("OrarioSvolto") = Da
      NewRowRateo96.Item("AnnoClasseStipendio") = AnnoClasse
      NewRowRateo96.Item("NomeClasseStipendio") = NomeClasse
      NewRowRateo96.Item("posizionestipendio") = Posizione
      NewRowRateo96.Item("importoadpersonam") = ImportoAdpersona
      NewRowRateo96.Item("importoaggiuntivopensione") = ImportoAggiuntivoPensione

      VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Add(NewRowRateo96)


    End If

    ' This row is written only when the 1997 annual rate is positive. Its amount adds the 1997
    ' monthly rate on top of the running total, which may already include the 1996 rate.
    If C_Inquadramento96.Rateo97Annuale > 0 Then

      Dim NewRowRateo97 As DataRow

      NewRowRateo97 = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").NewRow()

      DataInvio = DateSerial(1997, 1, 1)

      ImportoAdpersona += C_Inquadramento96.Rateo97Mensile

      NewRowRateo97.Item("CodiceLavoratore") = StrChiave
      NewRowRateo97.Item("DataInizio") = DataInvio
      NewRowRateo97.Item("CodiceMansione") = CmbTipoMansione.SelectedValue
      NewRowRateo97.Item("Codicemotivazione") = 140
      NewRowRateo97.Item("OrarioSvolto") = Da
      NewRowRateo97.Item("AnnoClasseStipendio") = AnnoClasse
      NewRowRateo97.Item("NomeClasseStipendio") = NomeClasse
      NewRowRateo97.Item("posizionestipendio") = Posizione
      NewRowRateo97.Item("importoadpersonam") = ImportoAdpersona
      NewRowRateo97.Item("importoaggiuntivopensione") = ImportoAggiuntivoPensione

      VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Add(NewRowRateo97)


    End If

    DataInvio = CDate(Etiprossimocambio.Text)

    AnnoClasse = C_Inquadramento96.AnnoClasseSuccessivaAssegnata

    NomeClasse = C_Inquadramento96.NomeClasseSuccessivaAssegnata

    ' The closing row moves the employee to the next assigned class on DataProssimoCambio, with
    ' position and both amounts reset to zero.
    Dim DataProxNextclasse As Date = C_Inquadramento96.DataProssimoCambio

    ImportoAdpersona = 0.0#

    ImportoAggiuntivoPensione = 0.0#

    Posizione = 0

    RowEnd = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").NewRow()

    RowEnd.Item("CodiceLavoratore") = StrChiave
    RowEnd.Item("DataInizio") = DataProxNextclasse
    RowEnd.Item("CodiceMansione") = CmbTipoMansione.SelectedValue
    RowEnd.Item("Codicemotivazione") = 100
    RowEnd.Item("OrarioSvolto") = Da
    RowEnd.Item("AnnoClasseStipendio") = AnnoClasse
    RowEnd.Item("NomeClasseStipendio") = NomeClasse
    RowEnd.Item("posizionestipendio") = 0
    RowEnd.Item("importoadpersonam") = 0
    RowEnd.Item("importoaggiuntivopensione") = 0


    VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Add(RowEnd)
    ' The connection is opened around the Update call and closed after it. If Update raises an
    ' error, Resume Next still reaches Close, and NumRighe stays 0.
    VbAvvioPensione.CnPensDip.Open()

    NumRighe = VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")

    VbAvvioPensione.CnPensDip.Close()
    ' After the update the rows are marked unchanged, so clicking again does not resend the same
    ' inserts and deletes. An update that failed leaves NumRighe at 0 and the rows still to be saved.
    If NumRighe > 0 Then VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").AcceptChanges()


    Exit Sub

' The common error handler for every statement in the method from the On Error line onward.
ErrExit:

    ShowError()

    ' Execution continues with the statement after the one that failed, so the remaining rows and the
    ' update still run after the error is shown; AcceptChanges only after an update that succeeded.
    Resume Next


  End Sub

  ''' <summary>
  ''' Returns False only when there is no employee code. Otherwise it makes sure the employee exists
  ''' in Anagrafe and returns True, even right after creating the record. Rows.Find looks the code
  ''' up by the table's primary key.
  ''' </summary>
  Friend Function ControlloMemorizzazione() As Boolean
    Dim StrChiave As String
    Dim MyRowM As DataRow

    StrChiave = VbAvvioPensione.DatiAnagrafe.CodiceDipende

    If StrChiave = "" Then
      MsgBox("Nessun codice lavoratore, impossibile continuare", vbCritical, "Attenzione")

      Return False
    End If

    MyRowM = VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find(StrChiave)

    If MyRowM Is Nothing Then

      SalvaDipende(StrChiave, "", 0)

    End If


    Return True

  End Function

  ''' <summary>
  ''' Copies every calculator result into its label. The next-change date is shown only when it is
  ''' later than 1 Jan 1900, so an unset date leaves the label empty. If an exception is raised
  ''' partway, the labels set before it keep their new values, the rest keep their old ones, and the
  ''' error is shown.
  ''' </summary>
  Private Sub AggiornaEtichetteFormCor()
    Try

      If Me.C_Inquadramento96.DataProssimoCambio > #1/1/1900# Then
        Etiprossimocambio.Text = Me.C_Inquadramento96.DataProssimoCambio.ToShortDateString
      Else
        Etiprossimocambio.Text = ""

      End If

      EtiClasse95.Text = C_Inquadramento96.Classe95

      Eticlasse96.Text = C_Inquadramento96.Classe96

      EtiClasseSuccessiva.Text = C_Inquadramento96.ClasseSuccessiva

      AggiornaEtichetta(C_Inquadramento96.AnniNellaClasse, EtiAnniNellaClasse, 0)

      AggiornaEtichetta(C_Inquadramento96.Scatti95, EtiPosiz95, 0)

      AggiornaEtichetta(C_Inquadramento96.AnniComplessivi, EtiAnniComplessivi, 0)

      AggiornaEtichetta(C_Inquadramento96.AnniGiuridEcon, EtiAnniGiuridEcon, 0)

      AggiornaEtichetta(C_Inquadramento96.AnniMancanti, Etiannimancanti, 0)

      AggiornaEtichetta(C_Inquadramento96.AnniSoloEcon, EtiAnniSoloEcon, 0)

      AggiornaEtichetta(C_Inquadramento96.MesiComplessivi, EtiMesiComplessivi, 0)

      AggiornaEtichetta(C_Inquadramento96.MesiComplessivi96, EtiMesiComplessivi96, 0)

      AggiornaEtichetta(C_Inquadramento96.MesiComplessivi97, EtiMesiComplessivi97, 0)

      AggiornaEtichetta(C_Inquadramento96.MesiGiuridEcon, EtiMesiGiuridEcon, 0)

      AggiornaEtichetta(C_Inquadramento96.MesiMaturati96, EtiMesiMaturati96, 0)

      AggiornaEtichetta(C_Inquadramento96.MesiMaturati97, EtiMesiMaturati97, 0)

      AggiornaEtichetta(C_Inquadramento96.MesiSoloEcon, EtiMesiSoloEcon, 0)

      AggiornaEtichetta(C_Inquadramento96.OreAggiornamento, Etioreaggiornamento, 0)

      AggiornaEtichetta(C_Inquadramento96.Aumenti95, EtiAumeni95, 0)

      AggiornaEtichetta(C_Inquadramento96.Incremento96, EtiIncremento96, 0)

      AggiornaEtichetta(C_Inquadramento96.Incremento97, EtiIncremento97, 0)

      AggiornaEtichetta(C_Inquadramento96.Funz95, EtiFunz95, 0)

      AggiornaEtichetta(C_Inquadramento96.AdPersonaAnnuale, EtiAdpersona, 0)

      AggiornaEtichetta(C_Inquadramento96.AdpersonaMensile, EtiAdpersonaMensile, 0)

      AggiornaEtichetta(C_Inquadramento96.Rateo96Annuale, EtiRateo96, 0)

      AggiornaEtichetta(C_Inquadramento96.Rateo96Mensile, EtiRateo96Mensile, 0)

      AggiornaEtichetta(C_Inquadramento96.Rateo97Annuale, EtiRateo97, 0)

      AggiornaEtichetta(C_Inquadramento96.Rateo97Mensile, EtiRateo97Mensile, 0)

      AggiornaEtichetta(C_Inquadramento96.Stip95, EtiStip95, 0)

      AggiornaEtichetta(C_Inquadramento96.Stip96, EtiStip96, 0)

      AggiornaEtichetta(C_Inquadramento96.StipTot95, EtistipTot95, 0)

      AggiornaEtichetta(C_Inquadramento96.StipTot96, EtistipTot96, 0)

    Catch ex As Exception
      MostraErrore(ex, "Etichette parzialmente aggiornate", "")
    End Try

  End Sub

  ''' <summary>
  ''' Returns True only when the calculation completes. Both the failure path and the exception path
  ''' return False after showing the error text. The Finally block refreshes the labels on every
  ''' path, so they also show a partial or failed result.
  ''' </summary>
  Private Function Ricalcola() As Boolean

    Try
      C_Inquadramento96.CalcolaInquadramento96()

      If Not C_Inquadramento96.CalcoloEffettuato Then
        EtiMsg(C_Inquadramento96.DatoErrore, 0, My.Forms.MdiFrmBase)
        Return False

      End If

      ' An empty text clears any error message left on the main form by an earlier failed
      ' calculation.
      EtiMsg("", -1, My.Forms.MdiFrmBase)

    Catch ex As Exception
      MostraErrore(ex, "Ricalcola Trasformazione", "")
      Return False

    Finally

      AggiornaEtichetteFormCor()

    End Try

    ' The shared error table is cleared only after a successful calculation, because every failure
    ' path has already returned.
    VbAvvioPensione.DsCalcoli.DatoErrore.Clear()

    Return True

  End Function


  ''' <summary>
  ''' A value not greater than ValoreErrato counts as invalid and leaves its box empty. With a
  ''' ValoreErrato of -1, a value of -1 blanks the box while 0 shows "0". Each block has its own
  ''' Try, so a failure in the boxes does not stop the combo from being set.
  ''' </summary>
  Private Sub AggiornaCaselleTesto()

    Dim MyErr As Single
    MyErr = C_Inquadramento96.ValoreErrato

    Try

      If C_Inquadramento96.MesiEconomici > MyErr Then
        TxtMesiEconomici.Text = C_Inquadramento96.MesiEconomici.ToString.Trim
      Else
        TxtMesiEconomici.Text = ""
      End If

      If C_Inquadramento96.MesiGiuridici > MyErr Then
        TxtMesiGiuridici.Text = C_Inquadramento96.MesiGiuridici.ToString.Trim
      Else
        TxtMesiGiuridici.Text = ""
      End If

      If C_Inquadramento96.AnniEconomici > MyErr Then
        TxtAnniEconomici.Text = C_Inquadramento96.AnniEconomici.ToString.Trim
      Else
        TxtAnniEconomici.Text = ""
      End If

      If C_Inquadramento96.AnniGiuridici > MyErr Then
        TxtAnniGiuridici.Text = C_Inquadramento96.AnniGiuridici.ToString.Trim
      Else
        TxtAnniGiuridici.Text = ""
      End If

    Catch ex As Exception
      MostraErrore(ex, "Etichette parzialmente aggiornate", "")
    End Try

    Try
      ' The job code is converted to Short before it is assigned. If the conversion or the
      ' assignment raises an error, the error is shown and the combo falls back to its first
      ' entry.
      CmbTipoMansione.SelectedValue = CShort(C_Inquadramento96.CodiceMansione)
    Catch ex As Exception
      MostraErrore(ex, "Etichette parzialmente aggiornate", "")
      CmbTipoMansione.SelectedIndex = 0
    End Try


  End Sub


End Class
