''' <summary>
''' A Windows form that computes a buyback of study periods for an application filed from 1997 on.
''' It does this through one ClsCalcoloRiscatto instance that every handler shares. The load step
''' copies personal data into that object. Each edit to an input box is parsed into the matching
''' property, and Ricalcola then runs the calculation and AggiornaEtichetteFormCor copies the
''' results into labels. Bad input stores an error marker in the property instead of the parsed
''' value. Focus colours and Enter/Ctrl+Enter navigation are shared by the same six input controls.
''' </summary>
Public Class FrmCalcoloRiscattoDal97
    ''' <summary>
    ''' Single calculation object owned by the form; inputs are written into it field by field and
    ''' every label is read back from it, so its values persist between recalculations.
    ''' </summary>
    Dim C_RiscattoUniversita As New ClsCalcoloRiscatto

    ''' <summary>
    ''' Closes the form and then disposes it explicitly, so the calculation object is not reused
    ''' after closing.
    ''' </summary>
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        Ricalcola()
    End Sub

    ''' <summary>
    ''' If reading or parsing the personal data throws, ShowError reports it, but Ricalcola still
    ''' runs so the labels reflect whatever the object already holds.
    ''' </summary>
    Private Sub FrmRiscattoUniversità_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            C_RiscattoUniversita.DataNascita = VbAvvioPensione.DatiAnagrafe.DataNascita
            ' Date.Parse reads the stored text with the current culture's date order, so a value
            ' that does not fit that order raises an exception and lands in the catch.
            C_RiscattoUniversita.DataImmissioneGiuridica = Date.Parse(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridicaP)

            EtiDataNascita.Text = C_RiscattoUniversita.DataNascita.ToShortDateString
            EtiSesso.Text = VbAvvioPensione.DatiAnagrafe.Sesso

        Catch ex As Exception
            ShowError()
        End Try

        Ricalcola()
    End Sub

    ''' <summary>
    ''' Makes Enter behave like Tab among the input boxes, and Ctrl+Enter like Shift+Tab.
    ''' </summary>
    Private Sub Tasto_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtGiorniRiscattoRichiesti.KeyDown, _
                                                                                                        TxtMesiRiscattoRichiesti.KeyDown, _
                                                                                                        TxtAnniRiscattoRichiesti.KeyDown, _
                                                                                                        MTxtStipLordoDataDomanda.KeyDown, _
                                                                                                        MtxtDataPresentazioneDomanda.KeyDown, _
                                                                                                        TxtNumeroRate.KeyDown
        Dim NomeControllo As String

        NomeControllo = sender.name
        Select Case e.KeyValue
            Case Keys.Enter                                 'Tasto invio
                If Not e.Control Then                       'Enter
                    ' Suppressing the key press stops the Enter character from reaching the text
                    ' box.
                    e.SuppressKeyPress = True
                    If NomeControllo = "CmbAnnoStipendio" Then 'In questo caso non gestisce l'A capo ma apre il Combo
                    Else
                        ' Moves forward in tab order, wrapping at the end and including nested
                        ' controls.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                Else                                        'Control + Enter
                    e.SuppressKeyPress = True
                    If NomeControllo = "TxtCognome" Then
                    Else
                        ' Same move as plain Enter but backward (forward = False).
                        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                    End If
                End If
        End Select
    End Sub

    'lascia
    Private Sub Controllo_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtGiorniRiscattoRichiesti.Leave, _
                                                                                                TxtMesiRiscattoRichiesti.Leave, _
                                                                                                TxtAnniRiscattoRichiesti.Leave, _
                                                                                                MTxtStipLordoDataDomanda.Leave, _
                                                                                                MtxtDataPresentazioneDomanda.Leave, _
                                                                                                TxtNumeroRate.Leave
        ' Leave and Enter together give the focused input a green background and every input it
        ' has left a blue one.
        sender.backcolor = Color.Blue
    End Sub

    'entra
    Private Sub Controllo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtGiorniRiscattoRichiesti.Enter, _
                                                                                                TxtMesiRiscattoRichiesti.Enter, _
                                                                                                TxtAnniRiscattoRichiesti.Enter, _
                                                                                                MTxtStipLordoDataDomanda.Enter, _
                                                                                                MtxtDataPresentazioneDomanda.Enter, _
                                                                                                TxtNumeroRate.Enter
        ' imposta il colore di sfondo a "Green" quando il controllo riceve il focus
        sender.backcolor = Color.Green
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so most intermediate texts fail to parse; successful parses write
    ''' the property and immediately recalculate.
    ''' </summary>
    Private Sub MTxtCambiaData(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtGiorniRiscattoRichiesti.TextChanged, _
                                                                                                TxtMesiRiscattoRichiesti.TextChanged, _
                                                                                                TxtAnniRiscattoRichiesti.TextChanged, _
                                                                                                MTxtStipLordoDataDomanda.TextChanged, _
                                                                                                MtxtDataPresentazioneDomanda.TextChanged, _
                                                                                                TxtNumeroRate.TextChanged
        Dim Periodo As Integer
        Dim NomeControllo As String

        ' Text set from code while the box has no focus, as in CmdDatiProva, is ignored here, so
        ' such code must assign the object's properties itself.
        If sender.focused = False Then Exit Sub

        Periodo = 0

        NomeControllo = sender.name

        Try
            'Attivo allo scattare del primo carattere
            Select Case sender.name
                Case "MtxtDataPresentazioneDomanda"
                    C_RiscattoUniversita.DataPresentazioneDomanda = Date.Parse(sender.text)
                    ' After 31/12/2001 the Lire option is cleared, which through
                    ' CkLire_CheckedChanged gives the salary box its decimal mask. Dates after
                    ' 1/1/1970 up to the end of 2001 select Lire. Earlier dates remove the mask,
                    ' which a later date gives back even when the Lire option stays as it was.
                    If C_RiscattoUniversita.DataPresentazioneDomanda > #12/31/2001# Then
                        CkLire.Checked = False
                        ' Setting Checked to the value it already has raises no CheckedChanged, so
                        ' the handler is called directly when an earlier date left the mask empty.
                        If MTxtStipLordoDataDomanda.Mask = "" Then CkLire_CheckedChanged(CkLire, EventArgs.Empty)
                    ElseIf C_RiscattoUniversita.DataPresentazioneDomanda > #1/1/1970# Then
                        CkLire.Checked = True
                        If MTxtStipLordoDataDomanda.Mask = "" Then CkLire_CheckedChanged(CkLire, EventArgs.Empty)
                    Else
                        MTxtStipLordoDataDomanda.Mask = ""
                    End If

                Case "TxtNumeroRate"
                    ' Int16.Parse also throws OverflowException for values above 32767, which
                    ' falls to the general catch and shows a dialog rather than the quiet
                    ' FormatException path.
                    C_RiscattoUniversita.NumeroRate = Int16.Parse(sender.text)

                Case "TxtStipLordoDataDomanda", "MTxtStipLordoDataDomanda"
                    ' The text goes through CifreDigitate before parsing, so the parse works on
                    ' what that helper returns rather than on the raw masked text.
                    C_RiscattoUniversita.StipLordoDataDomanda = Single.Parse(CifreDigitate(sender))

                Case "TxtAnniRiscattoRichiesti"             'Anni Congiuntura
                    C_RiscattoUniversita.AnniRiscattoRichiesti = Int16.Parse(sender.text)

                Case "TxtMesiRiscattoRichiesti"             'Mesi Congiuntura
                    C_RiscattoUniversita.MesiRiscattoRichiesti = Int16.Parse(sender.text)

                Case "TxtGiorniRiscattoRichiesti"           'Giorni Congiuntura
                    C_RiscattoUniversita.GiorniRiscattoRichiesti = Int16.Parse(sender.text)

            End Select
            ' Reached only when the parse above succeeded; on any exception the labels keep their
            ' previous results.
            Ricalcola()

        Catch FexErr As FormatException
            'Viene dato il messaggio quando il dato è completo
            EtiMsg("Il dato inseriro è errato, Valori non aggiornati", 0, MdiFrmBase)
            ' The property gets the object's error marker instead of keeping its last good value,
            ' so the next calculation sees the input as wrong.
            AssegnaValoreErratoCasellaTesto_Punto(sender, C_RiscattoUniversita)

            ' A dialog appears only once the text is longer than 10 characters; shorter partial
            ' entries just show the status message.
            If sender.text.Length > 10 Then
                MostraErrore(FexErr, "Inserimento Dati", "")
            End If

        Catch FexErr As System.Data.ConstraintException
            MostraErrore(FexErr, "Calcola Riscatto", "")
        Catch FexErr As InvalidCastException
            If sender.text.Length > 10 Then
                ShowError()
            End If
        Catch Fex As Exception
            MostraErrore(Fex, "Calcola Riscatto", "")

        End Try

    End Sub

    ''' <summary>
    ''' Writes the error marker into the property named by the sender. The date and rate go through
    ''' ClasseCorrente while the others write C_RiscattoUniversita directly; the one call shown
    ''' passes C_RiscattoUniversita, so both reach the same object. Access is late-bound through
    ''' Object.
    ''' </summary>
    Friend Sub AssegnaValoreErratoCasellaTesto_Punto(ByVal sender As Object, ByRef ClasseCorrente As Object, Optional ByVal EffettuaCalcolo As Boolean = True)
        'Inserisce il dato errato all'interno della variabile nel caso di un dato errato FormatException
        Select Case sender.name
            Case "MtxtDataPresentazioneDomanda"
                ClasseCorrente.DataPresentazioneDomanda = C_RiscattoUniversita.DataErrata
            Case "TxtNumeroRate"
                ClasseCorrente.NumeroRate = C_RiscattoUniversita.ValoreErrato
            Case "TxtStipLordoDataDomanda", "MTxtStipLordoDataDomanda"
                C_RiscattoUniversita.StipLordoDataDomanda = C_RiscattoUniversita.ValoreErrato
            Case "TxtAnniRiscattoRichiesti"             'Anni Congiuntura
                C_RiscattoUniversita.AnniRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
            Case "TxtMesiRiscattoRichiesti"             'Mesi Congiuntura
                C_RiscattoUniversita.MesiRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
            Case "TxtGiorniRiscattoRichiesti"           'Giorni Congiuntura
                C_RiscattoUniversita.GiorniRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
            ' Control names here must match those in MTxtCambiaData; any other name only raises
            ' this warning box and stores nothing.
            Case Else
                MsgBox("Manca controllo " & sender.name, , "Attenzione : Assegna Valore errato")
        End Select
    End Sub

    ''' <summary>
    ''' Runs the calculation and refreshes every label. It is called after load, after each
    ''' successful edit, from the Calcola button and from the sample data.
    ''' </summary>
    Private Sub Ricalcola()

        Try
            ' The error table is emptied before the calculation so that only errors from this run
            ' are present while it executes.
            DsCalcoli.DatoErrore.Clear()
            ' The string selects the calculation variant; the Boolean result is kept on the object
            ' as CalcoloEffettuato.
            C_RiscattoUniversita.CalcoloEffettuato = C_RiscattoUniversita.CalcolaRiscatto("Domanda97StudioDopo96")
            If Not C_RiscattoUniversita.CalcoloEffettuato Then
                ' On failure the object's error text goes to the status area; on success an empty
                ' text with -1 clears it.
                EtiMsg(C_RiscattoUniversita.DatoErrore, 0, MdiFrmBase)
            Else
                EtiMsg("", -1, MdiFrmBase)
            End If

            ' Labels are refreshed even when the calculation failed, so they show the object's
            ' current values in either case.
            AggiornaEtichetteFormCor()

        Catch Fex As Exception
            MostraErrore(Fex, "Ricalcola Trasformazione", "")

        Finally


        End Try
        ' Outside the Try, so the table is also emptied after an exception has been caught and
        ' reported.
        DsCalcoli.DatoErrore.Clear()
    End Sub

    ''' <summary>
    ''' Copies each result property into its label through AggiornaEtichetta, whose third argument
    ''' picks the display format; an exception partway leaves earlier labels updated and later ones
    ''' stale.
    ''' </summary>
    Private Sub AggiornaEtichetteFormCor()
        Try
            EtiDataPresentazioneDomanda.Text = C_RiscattoUniversita.DataPresentazioneDomanda.ToShortDateString

            AggiornaEtichetta(C_RiscattoUniversita.EtaAnni, EtiEtaAnni, 0)
            AggiornaEtichetta(C_RiscattoUniversita.EtaMesi, EtiEtaMesi, 0)
            AggiornaEtichetta(C_RiscattoUniversita.EtaGiorni, EtiEtaGiorni, 0)

            AggiornaEtichetta(C_RiscattoUniversita.EtaAnniArrotondati, EtiAnniArrotondati, 0)

            AggiornaEtichetta(C_RiscattoUniversita.AnniRiscattoRichiesti, EtiAnniRiscattoRichiesti, 0)
            AggiornaEtichetta(C_RiscattoUniversita.MesiRiscattoRichiesti, EtiMesiRiscattoRichiesti, 0)
            AggiornaEtichetta(C_RiscattoUniversita.GiorniRiscattoRichiesti, EtiGiorniRiscattoRichiesti, 0)

            AggiornaEtichetta(C_RiscattoUniversita.AnniRichiestiArrotondati, EtiAnniRichiestiArrotondati, 0)
            AggiornaEtichetta(C_RiscattoUniversita.MesiRichiestiArrotondati, EtiMesiRichiestiArrotondati, 0)

            AggiornaEtichetta(C_RiscattoUniversita.AliquotaContributiva, EtiAliquotaContributiva, 0)

            AggiornaEtichetta(C_RiscattoUniversita.TotaleMesi, EtiTotaleMesi, 0)
            AggiornaEtichetta(C_RiscattoUniversita.TotaleMesi, EtiTotaleMesi1, 0)

            Dim Tipo As Integer
            Tipo = 0
            ' Tipo switches at 1/1/2002, the same cutoff used for the Lire option.
            If C_RiscattoUniversita.DataPresentazioneDomanda < #1/1/2002# Then
                Tipo = 0
            Else
                Tipo = 2
            End If

            AggiornaEtichetta(C_RiscattoUniversita.StipLordoDataDomanda, EtiStipLordoDataDomanda, Tipo)
            AggiornaEtichetta(C_RiscattoUniversita.StipTotaleLordoDataDomanda, EtiStipTotaleLordoDataDomanda, Tipo)
            AggiornaEtichetta(C_RiscattoUniversita.ImportoTredicesima, EtiImportoTredicesima, Tipo)

            AggiornaEtichetta(C_RiscattoUniversita.QuotaPensioneCorrispondente, EtiQuotaPensioneCorrispondente, Tipo)
            AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscatto, EtiTotaleContributiRiscatto, Tipo)
            AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscattoArrotondato, EtiTotaleContributiRiscattoArrotondato, Tipo)

            AggiornaEtichetta(C_RiscattoUniversita.ImportoRata, EtiImportoRata, Tipo)

            ' The secondary labels copy already formatted text, so they must follow the
            ' AggiornaEtichetta calls above.
            EtiAliquotaContributiva1.Text = EtiAliquotaContributiva.Text & "%"

            EtiStipTotaleLordoDataDomanda1.Text = EtiStipTotaleLordoDataDomanda.Text
            EtiQuotaPensioneCorrispondente1.Text = EtiQuotaPensioneCorrispondente.Text

        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try
    End Sub

    ''' <summary>
    ''' In these masks 0 is a required digit and 9 an optional one; the unchecked mask adds two
    ''' digit positions after the separator, while the Lire mask holds up to nine whole digits, at
    ''' least three of them required.
    ''' </summary>
    Private Sub CkLire_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkLire.CheckedChanged
        If Not CkLire.Checked Then
            MTxtStipLordoDataDomanda.Mask = "999 000,00"
        Else
            MTxtStipLordoDataDomanda.Mask = "999 999 000"
        End If

    End Sub

    ''' <summary>
    ''' Fills sample inputs for a 2005 application with five years and 120 instalments; months and
    ''' days keep their previous values.
    ''' </summary>
    Private Sub CmdDatiProva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDatiProva.Click
        MtxtDataPresentazioneDomanda.Text = "01/09/2005"
        MTxtStipLordoDataDomanda.Text = "     30000"

        TxtAnniRiscattoRichiesti.Text = "5"
        TxtNumeroRate.Text = "120"

        ' The boxes are not focused while the button is clicked, so MTxtCambiaData ignores the
        ' text set above and the properties are assigned here instead.
        C_RiscattoUniversita.DataPresentazioneDomanda = Date.Parse(MtxtDataPresentazioneDomanda.Text)
        ' A 2005 date is after 2001, so the Lire option is cleared; if it was checked before,
        ' CheckedChanged gives the salary box its decimal mask.
        CkLire.Checked = False
        C_RiscattoUniversita.NumeroRate = Int16.Parse(TxtNumeroRate.Text)

        C_RiscattoUniversita.StipLordoDataDomanda = Single.Parse(MTxtStipLordoDataDomanda.Text)
        C_RiscattoUniversita.AnniRiscattoRichiesti = Int16.Parse(TxtAnniRiscattoRichiesti.Text)

        Ricalcola()
    End Sub
End Class
