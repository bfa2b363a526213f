' Copies the monthly pay rows of the current worker from the CompensiMensiliDirigenti table into
' the shared CompensiMensiliTotali table and writes that table to the database. The same code also
' supports the entry form: it checks edited cells, dates and the current record, and fills its
' text boxes. InserisciInEmolumenti first removes totals already held for the worker code, after
' the user confirms, then adds one totals row per pay row and sends the table through the data
' adapter. ControlloValori checks the current record of BdsImportiStipendiDirigenti and returns
' False at the first failing check. AggiornaCaselleTesto copies C_Stip into the text boxes and
' sets month 9 on the current record.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports CNPENSST
Imports VbClassi
Partial Public Class FrmDirigenti_Stipendi
    Inherits System.Windows.Forms.Form


    Private Sub InserisciInEmolumenti()

        'Rileggo i dati memorizzato per evitare duplicazioni
        Dim Cserca As String
        ' The filter uses the code from DatiAnagrafe, while the stored-code check below uses
        ' VbAvvioPensione.CodiceDipende.
        Dim Codice As String = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        ' When the check returns False, SalvaDipende is called with an empty string and zero
        ' before any rows are read.
        If VBLeggeArchivi.ControllaMemorizzazioneCodice(VbAvvioPensione.CodiceDipende) = False Then
            VBLeggeArchivi.SalvaDipende(VbAvvioPensione.CodiceDipende, "", 0)
        End If

        ' LIKE without wildcards matches the whole value, so for code A12 the filter
        ' "CodiceLavoratore like 'A12'" selects only rows with exactly A12.
        Cserca = "CodiceLavoratore like '" & Codice & "'"

        Dim Drv() As DataRow = VbAvvioPensione.DsArcPensDip.CompensiMensiliTotali.Select(Cserca)
        ' Existing totals for the worker are replaced, never merged: the user must confirm, and
        ' any answer other than Yes leaves the table untouched and exits.
        If Drv.Length > 0 Then
            Dim messaggio As String
            messaggio = "Dato presente in memoria," & vbCrLf &
                " la memorizzazione cancella tutti i dati memorizzati" & vbCrLf &
                "Proseguo?"
            Dim answer As Integer = MsgBox(messaggio, MsgBoxStyle.YesNo, "Attenzione")
            If answer <> vbYes Then
                MsgBox("Inserimento annullato", vbInformation, "Attenzione")
                Exit Sub
            End If
            ' Delete only marks each row as deleted, so the removal is still pending until
            ' SalvaDato runs or the later Update writes it. A failure on one row is reported and
            ' the loop continues with the next.
            For Each row As DataRow In Drv
                Try
                    row.Delete()
                Catch ex As Exception
                    VBGenerali.ShowError()
                End Try
            Next
            SalvaDato()
        End If
        'cancello i dati gia memorizzati

        Dim DrvStip() As DataRow = VbAvvioPensione.DsArcPensDip.CompensiMensiliDirigenti.Select(Cserca)
        ' Each pay row becomes one new totals row, so twelve monthly rows for one year give twelve
        ' totals rows.
        For Each roww As DataRow In DrvStip
            Try
                ' Column mapping: TotaleBase goes to Stipendio, Contingenza to IIS,
                ' Totale_AltriCompensi to AltriCompensi02, and Totale_CompensiAccessori to
                ' CompensiAccessori; TotaleStipendio, an expression column, adds them up to
                ' Totale_Complessivo.
                Dim NewRow As DataRow = VbAvvioPensione.DsArcPensDip.CompensiMensiliTotali.NewRow
                NewRow("CodiceLavoratore") = roww("CodiceLavoratore")
                NewRow("Anno") = roww("Anno")
                NewRow("NumeroMese") = roww("NumeroMese")
                NewRow("Stipendio") = roww("TotaleBase")
                NewRow("IIS") = roww("Contingenza")
                NewRow("AltriCompensi02") = roww("Totale_AltriCompensi")
                NewRow("CompensiAccessori") = roww("Totale_CompensiAccessori")
                NewRow("CodiceValuta") = roww("CodiceValuta")

                ' A row that breaks a table constraint, such as a duplicate key, is reported and
                ' not added. Any other error is reported and the row is skipped.
                VbAvvioPensione.DsArcPensDip.CompensiMensiliTotali.Rows.Add(NewRow)
            Catch eDup As InvalidConstraintException
                VBGenerali.MostraErrore(eDup, "Inserimento dati, Duplicazione Riga", "")
            Catch ex As Exception
                VBGenerali.MostraErrore(ex, "Inserimento dati", "")
            End Try
        Next

        ' The connection is opened here and always closed in Finally, whether the Update succeeds
        ' or throws.
        Try
            ' Apro il Database
            VbAvvioPensione.CnPensDip.Open()
            ' Salvo e accetto le modifiche
            VbAvvioPensione.DaCompensiMensiliTotali.Update(VbAvvioPensione.DsArcPensDip, "CompensiMensiliTotali")
            ' FlagInserito is set only when Update returns without an exception. On failure the
            ' changes stay pending in the table.
            FlagInserito = True
            ' Only after a successful Update the table is left with no pending changes.
            VbAvvioPensione.DsArcPensDip.CompensiMensiliTotali.AcceptChanges()
        Catch eDup As DuplicateNameException
            VBGenerali.MostraErrore(eDup, "", "")
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
        Finally
            ' Chiudo il Database
            VbAvvioPensione.CnPensDip.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Column 1 holds the year. A year above 2001 sets CodiceValuta to "Eu" and formats cell 4 with
    ''' two decimals, so 2002 gives "Eu" and N2. A year of 2001 or earlier gives "Li" and N0, so
    ''' 1,234 shows no decimals.
    ''' </summary>
    Private Sub GrdCompensiMensili_CellValidated(sender As Object, e As DataGridViewCellEventArgs)
        Try
            ' And evaluates both sides, and the cell is read through the late-bound sender, so any
            ' error is caught and reported below.
            If e.ColumnIndex = 1 And VB.IsDBNull(sender.currentcell.value) = False Then
                If sender.currentcell.value > 2001 Then
                    GrdCompensiMensiliDigenti.CurrentRow.Cells("CodiceValuta").Value = "Eu"
                    GrdCompensiMensiliDigenti.CurrentRow.Cells(4).Style.Format = "N2"
                Else
                    GrdCompensiMensiliDigenti.CurrentRow.Cells("CodiceValuta").Value = "Li"
                    GrdCompensiMensiliDigenti.CurrentRow.Cells(4).Style.Format = "N0"
                End If
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Validazione", "GrdCompensiMensili_CellValidated")
        End Try
    End Sub

    ''' <summary>
    ''' Checks the sender's text as a date between 1 January 1930 and the worker's pension date
    ''' through ControllaData, then paints the control blue when it passes or red when it fails or
    ''' throws.
    ''' </summary>
    Private Sub LasciaData(sender As Object, e As EventArgs)
        Dim nomeOgg As String = sender.name
        Dim Dato As String = sender.text
        Dim contr As Integer = 0
        Dim DataApp As Date = DateSerial(1930, 1, 1)
        Dim DataPensione As Date = VbAvvioPensione.DatiAnagrafe.DataPensione
        Try
            If VbAvvioPensione.ControllaData(Dato, DataApp, DataPensione) = False Then contr = 1
        Catch ex As Exception
            contr = 1
            VBGenerali.MostraErrore(ex, "Immissione data", "")
        End Try
        If contr = 0 Then
            sender.backcolor = Color.Blue
        Else
            sender.backcolor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' Il controllo dovrebbe avvenire in fase di validazione
    ''' </summary>
    ''' <returns></returns>
    Private Function ControlloValori() As Boolean
        ' A missing worker code is filled from DatiAnagrafe before the comparison below, so a new
        ' record is not rejected only for being empty.
        Try
            If VB.IsDBNull(BdsImportiStipendiDirigenti.Current("CodiceLavoratore")) = True Then
                BdsImportiStipendiDirigenti.Current("CodiceLavoratore") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            End If
            ' Shown values are written to the record before any check, so the checks see what the
            ' user typed.
            ScriviValoriMostrati()
            'Se il codice lavoratore è diverso da qullo del Dipendente è un errore....
            If (BdsImportiStipendiDirigenti.Current("CodiceLavoratore") <> VbAvvioPensione.DatiAnagrafe.CodiceDipende) _
                Or (VbAvvioPensione.DatiAnagrafe.CodiceDipende = "") Then
                MsgBox("Impossibile memorizzare fornire il codice del dipendente", vbCritical, "Attenzione")
                Return False
            End If
            ' With a career start in 1998, year 0 fails here, 1995 fails on the next check and
            ' 1999 passes both.
            If BdsImportiStipendiDirigenti.Current("Anno") <= 1900 Then
                MsgBox("Impossibile memorizzare non è stato indicato l'anno", vbCritical, "Attenzione")
                MTxtAnnoStipendio.Focus()
                Return False
            End If
            If BdsImportiStipendiDirigenti.Current("Anno") > 1900 And BdsImportiStipendiDirigenti.Current("Anno") < DataInizioCarrieraDirigenti.Year Then
                MsgBox("Impossibile memorizzare l'anno scritto è precedenta all'anno di inizio carriera come dirigente", vbCritical, "Attenzione")
                MTxtAnnoStipendio.Focus()
                Return False
            End If
            ' A month outside 1 to 12, such as 13, is rejected. A DBNull or other value that
            ' cannot be compared throws and is caught, so the method also returns False.
            If BdsImportiStipendiDirigenti.Current("NUmeroMese") < 1 Or BdsImportiStipendiDirigenti.Current("NUmeroMese") > 12 Then
                MsgBox("Impossibile memorizzare il mese indicato sembra errato", vbCritical, "Attenzione")
                MTxtAnnoStipendio.Focus()
                Return False
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Controllo Errore", "")
            MsgBox("Errori nei dati, impossibile memorizzare", vbCritical, "Attenzione")
            Return False
        End Try
        Return True
    End Function
    Private Sub AggiornaCaselleTesto(Optional AggiornaPunto1 As Boolean = True)
        Dim appo_N As Single = -2000
        Dim DataApp As New Date(1900, 1, 1)
        Try
            ' The first five amounts are always written, even when zero. The next six are shown
            ' only when above zero and left blank otherwise, so a Contingenza of 0 gives an empty
            ' box.
            TxtStipendioBase.Text = C_Stip.StipendioBase.ToString
            TxtVacanza.Text = C_Stip.Vacanza.ToString
            TxtRetribuzionePosizione_Fissa.Text = C_Stip.RetribuzionePosizione_Fissa.ToString
            TxtRetribuzionePosizione_Variabile.Text = C_Stip.RetribuzionePosizione_Variabile.ToString
            TxtRetribuzioneRisultato.Text = C_Stip.RetribuzioneRisultato.ToString
            If C_Stip.Contingenza > 0 Then
                TxtContingenza.Text = C_Stip.Contingenza.ToString
            Else
                TxtContingenza.Text = ""
            End If
            If C_Stip.AdPersonam > 0 Then
                TxtAdPersonam.Text = C_Stip.AdPersonam.ToString
            Else
                TxtAdPersonam.Text = ""
            End If
            If C_Stip.AltreVoci_Stipendio > 0 Then
                TxtAltreVoci_Stipendio.Text = C_Stip.AltreVoci_Stipendio.ToString
            Else
                TxtAltreVoci_Stipendio.Text = ""
            End If

            If C_Stip.CompensiAccessori > 0 Then
                TxtCompensiAccessori.Text = C_Stip.CompensiAccessori.ToString
            Else
                TxtCompensiAccessori.Text = ""
            End If
            If C_Stip.IndennitaReggenza > 0 Then
                TxtIndennitaReggenza.Text = C_Stip.IndennitaReggenza
            Else
                TxtIndennitaReggenza.Text = ""
            End If

            If C_Stip.CompensiAccessori_Altri > 0 Then
                TxtCompensiAccessori_Altri.Text = C_Stip.CompensiAccessori_Altri.ToString
            Else
                TxtCompensiAccessori_Altri.Text = ""
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Caselle testo parzialmente aggiornate", "")
        End Try
        ' A separate Try block sets the month even when filling the text boxes failed part way.
        Try
            CmbMeseStipendio.SelectedValue = 9
            ' Under Mono the month shown reaches the new row only when picked: it is written here.
            BdsImportiStipendiDirigenti.Current("NumeroMese") = 9
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Caselle testo parzialmente aggiornate", "")
        End Try
    End Sub

End Class
