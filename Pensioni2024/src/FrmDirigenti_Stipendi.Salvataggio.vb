' Keeps a grid of monthly pay rows and the shared calculator C_Stip in step while the user edits
' them. Typed amounts go from the text boxes into C_Stip, and each focused change ends in
' Ricalcola, which recomputes C_Stip and refreshes the total labels. When the binding source moves
' to an existing row, that row's columns are copied back into C_Stip. Buttons add, cancel, delete
' and save rows through BdsImportiStipendiDirigenti. Saving writes the shown values into the
' current row, ends the edit and pushes the table through the data adapter, while FlagInserito is
' cleared by every recalculation and checked on closing.
Imports CALCOLO_PENSIONE.VbPensioni
Imports CALCOLO_PENSIONE.VbConnessione
Imports CALCOLO_PENSIONE.VbGenerali
Imports CALCOLO_PENSIONE.VbLeggeArchivi
Imports CALCOLO_PENSIONE.VbAvvioPensione
Imports CALCOLO_PENSIONE.ClsCalcoli
Imports System.Data.SqlClient

Partial Public Class FrmDirigenti_Stipendi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all the amount boxes and both period selectors: the sender's name picks
    ''' which C_Stip field receives the parsed value, and Ricalcola runs afterwards even when
    ''' parsing failed.
    ''' </summary>
    Private Sub Cambia_Dato(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbMeseStipendio.TextChanged,
    TxtVacanza.TextChanged, TxtStipendioBase.TextChanged, TxtContingenza.TextChanged, TxtCompensiAccessori_Altri.TextChanged,
    TxtAdPersonam.TextChanged, TxtRetribuzionePosizione_Fissa.TextChanged, TxtRetribuzionePosizione_Variabile.TextChanged,
    TxtRetribuzioneRisultato.TextChanged, TxtAltreVoci_Stipendio.TextChanged, TxtCompensiAccessori.TextChanged,
    TxtIndennitaReggenza.TextChanged, MTxtAnnoStipendio.TextChanged

        ' Only changes made while the control has focus are taken. Text set by code, such as the
        ' refill of the base and contingency boxes in the period branch, raises TextChanged on
        ' unfocused boxes and is ignored here, which keeps the handler from feeding itself.
        If sender.focused = False Then Exit Sub
        Try
            Dim ValoreCampo As String = sender.text
            ' A typed dot is turned into a comma before Convert.ToDecimal, which reads with the
            ' current culture; with a comma decimal separator "1234.56" becomes "1234,56" and is
            ' read as 1234.56.
            ValoreCampo = Replace(ValoreCampo, ".", ",")

            Select Case sender.name
                Case "MTxtAnnoStipendio", "CmbMeseStipendio"
                    If sender.name = "MTxtAnnoStipendio" Then
                        ' A year that does not fit Int16 throws into the Catch, which resets no
                        ' field for the year box, so C_Stip keeps its previous year.
                        C_Stip.AnnoCorrente = Convert.ToInt16(CifreDigitate(sender))
                    Else
                        C_Stip.MeseCorrente = CmbMeseStipendio.SelectedValue
                    End If
                    ' After the period changes, the base and contingency boxes are refilled from
                    ' C_Stip so they show what C_Stip holds for the newly chosen year or month.
                    TxtStipendioBase.Text = C_Stip.StipendioBase.ToString
                    TxtContingenza.Text = C_Stip.Contingenza.ToString

                Case "TxtStipendioBase"
                    C_Stip.StipendioBase = Convert.ToDecimal(ValoreCampo)

                Case "TxtVacanza"
                    C_Stip.Vacanza = Convert.ToDecimal(ValoreCampo)

                Case "TxtRetribuzionePosizione_Fissa"
                    C_Stip.RetribuzionePosizione_Fissa = Convert.ToDecimal(ValoreCampo)

                Case "TxtRetribuzionePosizione_Variabile"
                    C_Stip.RetribuzionePosizione_Variabile = Convert.ToDecimal(ValoreCampo)

                Case "TxtRetribuzioneRisultato"
                    C_Stip.RetribuzioneRisultato = Convert.ToDecimal(ValoreCampo)

                Case "TxtContingenza"
                    C_Stip.Contingenza = Convert.ToDecimal(ValoreCampo)

                Case "TxtAdPersonam"
                    C_Stip.AdPersonam = Convert.ToDecimal(ValoreCampo)

                Case "TxtCompensiAccessori"
                    C_Stip.CompensiAccessori = Convert.ToDecimal(ValoreCampo)

                Case "TxtIndennitaReggenza"
                    C_Stip.IndennitaReggenza = Convert.ToDecimal(ValoreCampo)

                Case "TxtCompensiAccessori_Altri"
                    C_Stip.CompensiAccessori_Altri = Convert.ToDecimal(ValoreCampo)

                Case "TxtAltreVoci_Stipendio"
                    C_Stip.AltreVoci_Stipendio = Convert.ToDecimal(ValoreCampo)

            End Select


        Catch ex As Exception
            ' A failed conversion, for example an emptied box giving Convert.ToDecimal an empty
            ' string, is reported and the matching C_Stip field is reset to 0, while the box keeps
            ' its text.
            MostraErrore(ex, "CambiaValore", "")
            Select Case sender.name
                Case "TxtStipendioBase" : C_Stip.StipendioBase = 0
                Case "TxtVacanza" : C_Stip.Vacanza = 0
                Case "TxtRetribuzionePosizione_Fissa" : C_Stip.RetribuzionePosizione_Fissa = 0
                Case "TxtRetribuzionePosizione_Variabile" : C_Stip.RetribuzionePosizione_Variabile = 0
                Case "TxtRetribuzioneRisultato" : C_Stip.RetribuzioneRisultato = 0
                Case "TxtContingenza" : C_Stip.Contingenza = 0
                Case "TxtAdPersonam" : C_Stip.AdPersonam = 0
                Case "TxtCompensiAccessori" : C_Stip.CompensiAccessori = 0
                Case "TxtCompensiAccessori_Altri" : C_Stip.CompensiAccessori_Altri = 0
                Case "TxtIndennitaReggenza" : C_Stip.IndennitaReggenza = 0
                Case "TxtAltreVoci_Stipendio" : C_Stip.AltreVoci_Stipendio = 0

                Case "CmbMeseStipendio" : C_Stip.MeseCorrente = 0

            End Select
        End Try

        ' Recalculation runs on both the success and the failure path, so the totals follow the
        ' field just set or reset to 0.
        Call Ricalcola()

    End Sub

    ''' <summary>
    ''' Enter moves focus forward through the tab order, with TxtCompensiAccessori_Altri jumping
    ''' back to the year box; Ctrl+Enter moves backward.
    ''' </summary>
    Private Sub TxtCella_Down(ByVal sender As Object, ByVal e As KeyEventArgs) Handles CmbMeseStipendio.KeyDown,
    TxtVacanza.KeyDown, TxtStipendioBase.KeyDown, TxtContingenza.KeyDown, TxtCompensiAccessori_Altri.KeyDown,
    TxtCompensiAccessori.KeyDown,
    TxtAdPersonam.KeyDown, TxtRetribuzionePosizione_Fissa.KeyDown, TxtRetribuzionePosizione_Variabile.KeyDown,
    TxtRetribuzioneRisultato.KeyDown, TxtAltreVoci_Stipendio.KeyDown, MTxtAnnoStipendio.KeyDown
        Dim sender_name As String = sender.name

        ' Key value 13 is Enter.
        Select Case e.KeyValue
            Case 13
                If Not e.Control Then
                    ' Suppressing the key press keeps Enter from reaching the control as a
                    ' character.
                    e.SuppressKeyPress = True

                    If TxtCompensiAccessori_Altri.Focused Then
                        MTxtAnnoStipendio.Focus()
                    Else
                        ' The arguments ask for tab stops only, nested controls included and
                        ' wrapping at the end of the order.
                        SelectNextControl(ActiveControl, True, True, True, True)
                    End If
                Else
                    e.SuppressKeyPress = True
                    SelectNextControl(ActiveControl, False, True, True, True)
                End If
            Case Keys.Down

            Case Keys.Up

        End Select
    End Sub

    Private Sub TxtCella_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TxtVacanza.KeyPress,
    TxtStipendioBase.KeyPress, TxtContingenza.KeyPress, TxtAdPersonam.KeyPress, TxtCompensiAccessori.KeyPress,
    TxtRetribuzionePosizione_Fissa.KeyPress, TxtRetribuzionePosizione_Variabile.KeyPress, TxtCompensiAccessori_Altri.KeyPress,
    TxtRetribuzioneRisultato.KeyPress, TxtAltreVoci_Stipendio.KeyPress, TxtIndennitaReggenza.KeyPress,
    MTxtAnnoStipendio.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' A typed SepC is replaced by Sep before the range check below.
        If KeyAscii = SepC Then KeyAscii = Sep  'SEPARATORE DECIMALE

        ' And binds tighter than Or, so the test reads (code below 44 and neither 24 nor 8) or
        ' code above 57. Codes 44 to 57, which include the digits, pass, as do 8 (backspace) and
        ' 24; for example "7" (55) passes while "a" (97) becomes code 0.
        If KeyAscii < 44 And KeyAscii <> 24 And KeyAscii <> 8 Or KeyAscii > 57 Then KeyAscii = 0

        If e.KeyChar = "0" And sender.text.Length = 0 Then
        End If

        ' The possibly replaced code is written back, so a rejected key reaches the box as
        ' character 0 instead of the typed one.
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Shared Click handler dispatched by button name; unless a branch exits early or the form
    ''' closes, focus returns to the year box at the end.
    ''' </summary>
    Private Sub CmdTasto_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles CmdChiudi.Click, CmdElimina.Click, CmdAnnulla.Click, CmdNuovo.Click, CmdInserisci.Click,
        CmdSalva.Click, CmdCalcola.Click, CmdSalva_Nuovo.Click, CmdStampa.Click

        If sender.focused = False Then Exit Sub

        Select Case sender.name
            Case "CmdChiudi"
                ' FlagInserito is cleared by every recalculation, new row and deletion. While it
                ' is false the user is asked (style 0 + 4 is Yes/No) whether to insert before
                ' closing, and the form closes whatever the answer.
                If FlagInserito = False Then
                    Dim txtMsg As String = "Dati non inseriti" & Chr(13) & "Li inserisco?"
                    If MsgBox(txtMsg, 0 + 4, "Attenzione") = vbYes Then
                        InserisciInEmolumenti()
                    End If
                End If

                Me.Close()
            Case "CmdSalva"
                SalvaDato()
            Case "CmdAnnulla"
                ' CancelEdit drops the uncommitted changes to the current row, and the new and
                ' save buttons are enabled again.
                BdsImportiStipendiDirigenti.CancelEdit()
                CmdNuovo.Enabled = True
                CmdSalva.Enabled = True
            Case "CmdCalcola"
                Call Ricalcola()
            Case "CmdNuovo", "CmdSalva_Nuovo"
                ' ControlloValori must pass before anything is saved or added; with CmdSalva_Nuovo
                ' the current data is saved first.
                If Not ControlloValori() Then Exit Sub
                If sender.name = "CmdSalva_Nuovo" Then SalvaDato()
                Try
                    CmdElimina.Enabled = False
                    ' EndEdit commits the row being edited before AddNew starts the new one.
                    BdsImportiStipendiDirigenti.EndEdit()
                    BdsImportiStipendiDirigenti.AddNew()
                    ' Mono's AddNew leaves the position on the row just committed: the new row is the last.
                    BdsImportiStipendiDirigenti.MoveLast()
                    FlagInserito = False
                Catch ex As Exception
                    MostraErrore(ex, "", "Inserisci nuovo dato")
                End Try

            Case "CmdElimina"
                ' The button is disabled before the confirmation and stays disabled if the user
                ' answers No, since the handler exits there.
                CmdElimina.Enabled = False
                Dim txtMsg As String = "Elimino il record corrente. Continuo?"
                Dim Butt As Integer = MsgBoxStyle.YesNo
                Dim Risposta As Integer = MsgBox(txtMsg, Butt, "Attenzione")
                If Risposta = MsgBoxResult.No Then Exit Sub
                ' RemoveCurrent removes the row from the bound list; the deletion reaches the
                ' database when SalvaDato runs the adapter Update.
                BdsImportiStipendiDirigenti.RemoveCurrent()
                FlagInserito = False

            Case "CmdStampa"
                Dim CreaStampa As New ClsStampa
                CreaStampa.GrigliaDati = GrdCompensiMensiliDigenti
                CreaStampa.Nometabella = "Emolumenti Dirigente"

            Case "CmdInserisci"
                Call InserisciInEmolumenti()
            Case "CmdAggiorna"
        End Select
        MTxtAnnoStipendio.Focus()
    End Sub


    ''' <summary>
    ''' Writes C_Stip's currency fields and five totals into labels, each total with two decimals
    ''' through AggiornaEtichetta. An exception stops the remaining labels and is reported, leaving
    ''' the earlier ones already updated.
    ''' </summary>
    Private Sub AggiornaEtichetteFormCor()
        Try
            Dim NumeroDecimali As Integer = 2
            EtiCodiceValuta.Text = C_Stip.CodiceValuta
            EtiDataInizioCarrieraDirigente.Text = C_Stip.TipoValuta

            AggiornaEtichetta(C_Stip.StipendioTotale, EtiTotaleBase, NumeroDecimali)
            AggiornaEtichetta(C_Stip.AltriCompensiTotale, EtiTotale_AltriCompensi, NumeroDecimali)
            AggiornaEtichetta(C_Stip.TotaleComplessivo, EtiTotale_Complessivo, NumeroDecimali)
            AggiornaEtichetta(C_Stip.Totale_CompensiAccessori, EtiTotale_CompensiAccessori, NumeroDecimali)
            AggiornaEtichetta(C_Stip.Somma_Base_Contingenza, EtiSomma_Base_Contingenza, NumeroDecimali)


        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try

    End Sub

    ''' <summary>
    ''' Recomputes C_Stip and clears the status message on the MDI parent, refreshing the labels in
    ''' Finally so they update after success and failure alike. It returns False on failure, leaving
    ''' DsCalcoli.DatoErrore untouched, and True after clearing that table.
    ''' </summary>
    Private Function Ricalcola() As Boolean
        Try
            ' Clearing the flag first means even a failed recalculation marks the data as not
            ' inserted.
            FlagInserito = False
            C_Stip.Ricalcola()
            EtiMsg("", -1, My.Forms.MdiFrmBase)
        Catch ex As Exception
            MostraErrore(ex, "Ricalcola Trasformazione", "")
            Return False
        Finally
            AggiornaEtichetteFormCor()
        End Try

        DsCalcoli.DatoErrore.Clear()
        Return True
    End Function


    ''' <summary>
    ''' Saves in two stages: the employee record is ensured first, then pending row changes are
    ''' committed and sent to the database.
    ''' </summary>
    Private Sub SalvaDato()

        MsgBar("Controllo memorizzazioni", 1)
        Try
            ' If the current employee code is not yet stored, SalvaDipende stores it, and when
            ' that returns False the save is abandoned with a message. Any exception in this stage
            ' is swallowed and saving goes on.
            If ControllaMemorizzazioneCodice(DatiAnagrafe.CodiceDipende) = False Then
                If SalvaDipende(DatiAnagrafe.CodiceDipende, "", 0) = False Then
                    MsgBox("Impossibile memorizzare")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
        End Try

        MsgBar("Salva dati", 1)
        Try
            ' The shown values are copied only when the list has rows, since with none there is no
            ' current row to write into.
            If BdsImportiStipendiDirigenti.Count > 0 Then ScriviValoriMostrati()
            BdsImportiStipendiDirigenti.EndEdit()
            ' The connection is opened just around Update and closed in Finally whether Update
            ' succeeds or throws.
            CnPensDip.Open()
            ' Update sends the added, changed and deleted rows of CompensiMensiliDirigenti in
            ' DsArcPensDip through the adapter's commands.
            DaCompensiMensiliDirigenti.Update(DsArcPensDip, "CompensiMensiliDirigenti")
        Catch ex As Exception
            MostraErrore(ex, "Salva compensi", "")
        Finally
            CnPensDip.Close()
        End Try
        MsgBar("", 0)
    End Sub

    ''' <summary>
    ''' Under Mono EndEdit takes no value from the boxes and the label: the currency and the
    ''' amounts shown, typed or proposed by the form, are written into the current row here.
    ''' </summary>
    Private Sub ScriviValoriMostrati()
        BdsImportiStipendiDirigenti.Current("CodiceValuta") = C_Stip.CodiceValuta
        ' Only TextBoxes placed directly in Panel3 are visited; each needs a Text binding, whose
        ' WriteValue pushes the box text into the bound column of the current row.
        For Each Casella As TextBox In Panel3.Controls.OfType(Of TextBox)()
            Casella.DataBindings("Text").WriteValue()
        Next
    End Sub

    Friend Sub BdsImportiStipendiDirigenti_CambiaPosizione(ByVal sender As Object, ByVal e As System.EventArgs)
        'Occorre fare così perchè il textbox che è legato al contratto, spesso dà problemi
        Try
            ' A new row is tied to the current employee through CodiceLavoratore. An existing row
            ' is copied into C_Stip, with null columns read as 0 (a month committed by "Nuovo"
            ' before its amounts were typed has none).
            If BdsImportiStipendiDirigenti.Current.ISNEW = True Then
                BdsImportiStipendiDirigenti.Current("CodiceLavoratore") = DatiAnagrafe.CodiceDipende
                AggiornaCaselleTesto(True)
                ' Under Mono the bindings refresh the boxes from the row after this handler: the amounts
                ' just shown are written into the new row first.
                ScriviValoriMostrati()
            Else
                ' Columns are copied one at a time; if one throws, the later fields keep their
                ' previous values, the error is reported and Ricalcola still runs with that mix.
                If IsDBNull(BdsImportiStipendiDirigenti.Current("StipendioBase")) = False Then C_Stip.StipendioBase = BdsImportiStipendiDirigenti.Current("StipendioBase") Else C_Stip.StipendioBase = 0
                If IsDBNull(BdsImportiStipendiDirigenti.Current("Vacanza")) = False Then C_Stip.Vacanza = BdsImportiStipendiDirigenti.Current("Vacanza") Else C_Stip.Vacanza = 0
                If IsDBNull(BdsImportiStipendiDirigenti.Current("Contingenza")) = False Then C_Stip.Contingenza = BdsImportiStipendiDirigenti.Current("Contingenza") Else C_Stip.Contingenza = 0
                If IsDBNull(BdsImportiStipendiDirigenti.Current("RetribuzionePosizione_Fissa")) = False Then C_Stip.RetribuzionePosizione_Fissa = BdsImportiStipendiDirigenti.Current("RetribuzionePosizione_Fissa") Else C_Stip.RetribuzionePosizione_Fissa = 0
                If IsDBNull(BdsImportiStipendiDirigenti.Current("RetribuzionePosizione_Variabile")) = False Then C_Stip.RetribuzionePosizione_Variabile = BdsImportiStipendiDirigenti.Current("RetribuzionePosizione_Variabile") Else C_Stip.RetribuzionePosizione_Variabile = 0
                If IsDBNull(BdsImportiStipendiDirigenti.Current("RetribuzioneRisultato")) = False Then C_Stip.RetribuzioneRisultato = BdsImportiStipendiDirigenti.Current("RetribuzioneRisultato") Else C_Stip.RetribuzioneRisultato = 0

                If IsDBNull(BdsImportiStipendiDirigenti.Current("AdPersonam")) = False Then C_Stip.AdPersonam = BdsImportiStipendiDirigenti.Current("AdPersonam") Else C_Stip.AdPersonam = 0
                If IsDBNull(BdsImportiStipendiDirigenti.Current("AltreVoci_Stipendio")) = False Then C_Stip.AltreVoci_Stipendio = BdsImportiStipendiDirigenti.Current("AltreVoci_Stipendio") Else C_Stip.AltreVoci_Stipendio = 0
                If IsDBNull(BdsImportiStipendiDirigenti.Current("CompensiAccessori")) = False Then C_Stip.CompensiAccessori = BdsImportiStipendiDirigenti.Current("CompensiAccessori") Else C_Stip.CompensiAccessori = 0
                If IsDBNull(BdsImportiStipendiDirigenti.Current("IndennitaReggenza")) = False Then C_Stip.IndennitaReggenza = BdsImportiStipendiDirigenti.Current("IndennitaReggenza") Else C_Stip.IndennitaReggenza = 0
                If IsDBNull(BdsImportiStipendiDirigenti.Current("CompensiAccessori_Altri")) = False Then C_Stip.CompensiAccessori_Altri = BdsImportiStipendiDirigenti.Current("CompensiAccessori_Altri") Else C_Stip.CompensiAccessori_Altri = 0
            End If
        Catch ex As NullReferenceException
        Catch ex As Exception
            ' A NullReferenceException, as when there is no current row, is ignored without a
            ' message; other exceptions are reported.
            MostraErrore(ex, "Cambia Posizione", "")
        End Try
        ' Runs after every position change, whatever branch or error occurred, so the totals and
        ' FlagInserito follow the row just reached.
        Call Ricalcola()
    End Sub

    Private Sub BmbImportiStipendiDirigenti_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Traces the new position of the binding manager on the console.
        Console.Write("Position Changed: ")
        Console.WriteLine(CType(sender, System.Windows.Forms.BindingManagerBase).Position)

    End Sub

    Private Sub BmbImportiStipendiDirigenti_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Traces the current item on the console as its ToString text.
        Console.Write("Current Changed: ")
        Console.WriteLine(CType(sender, System.Windows.Forms.BindingManagerBase).Current)
    End Sub


    Private Sub MoveNext()
    End Sub

    Private Sub MovePrevious()
    End Sub

    Private Sub MoveFirst()
    End Sub

    Private Sub MoveLast()
    End Sub

    Private Sub BdsImportiStipendiDirigenti_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs)
        ' A NullReferenceException is ignored; a concurrency failure and any other exception are
        ' reported with different context texts.
        Try
            If TypeOf (e.Exception) Is ConstraintException Then
                Dim source As BindingSource = CType(sender, BindingSource)
            ElseIf TypeOf (e.Exception) Is System.Data.NoNullAllowedException Then

            End If
        Catch ex As NullReferenceException
        Catch ex As System.Data.DBConcurrencyException
            MostraErrore(ex, "Griglia dati", "BdsServiziPreRuolo.DataError")
        Catch ex As Exception
            MostraErrore(ex, "Griglia dati", "GrdCompensiMensili_DataError")
        End Try
    End Sub

End Class
