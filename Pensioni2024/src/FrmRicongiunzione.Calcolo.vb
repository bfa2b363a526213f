' Collects the inputs for a ricongiunzione calculation, copies each edited value into the shared
' C_Ricongiunzione object, recalculates and refreshes the result labels. On load, birth date and
' juridical entry date are copied from VbAvvioPensione.DatiAnagrafe before a first Ricalcola.
' After that, each text change made by the user in a focused box goes through MTxtCambiaData,
' which converts the text, assigns the matching property and calls Ricalcola. Ricalcola runs
' CalcolaRicongiunzione, shows its outcome and then AggiornaEtichetteFormCor, which formats every
' result into labels. Enter and Ctrl+Enter move focus between the input boxes, and the box colour
' marks which one has focus.
Partial Public Class FrmRicongiunzione
    Inherits System.Windows.Forms.Form

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click

        ' Dispose after Close also releases the form when it was shown with ShowDialog, where
        ' Close alone only hides it.
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        Ricalcola()
    End Sub

    ''' <summary>
    ''' CalcolaRiepilogoStipendiDa96 runs before the personal data is copied. Any exception in these
    ''' steps is shown and skips the rest of the Try, but Ricalcola still runs afterwards, so the
    ''' labels show whatever state was reached.
    ''' </summary>
    Private Sub FrmRiscattoUniversità_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            CalcolaRiepilogoStipendiDa96()

            C_Ricongiunzione.DataNascita = VbAvvioPensione.DatiAnagrafe.DataNascita
            ' Date.Parse reads the string property with the current culture, and a text it cannot
            ' parse throws into the Catch below.
            C_Ricongiunzione.DataImmissioneGiuridica = Date.Parse(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridicaP)

            EtiDataNascita.Text = C_Ricongiunzione.DataNascita.ToShortDateString
            EtiSesso.Text = VbAvvioPensione.DatiAnagrafe.Sesso

        Catch ex As Exception

            ShowError()

        End Try

        Ricalcola()

    End Sub

    Private Sub Tasto_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles TxtNumeroRate.KeyDown, MtxtDataPresentazioneDomanda.KeyDown, TxtGiorniRiscattoRichiesti.KeyDown, TxtMesiRiscattoRichiesti.KeyDown, TxtAnniRiscattoRichiesti.KeyDown, MTxtStipLordoDataDomanda.KeyDown

        ' sender is typed Object, so Name, BackColor, Text and Focused are resolved late-bound at
        ' run time.
        Dim NomeCasella As String = sender.name


        Select Case e.KeyValue
            Case Keys.Enter

                ' Plain Enter moves focus forward and Ctrl+Enter moves it backward.
                ' SuppressKeyPress stops the Enter from reaching the box itself, and the two names
                ' tested below keep focus where it is.
                If e.Control = False Then

                    e.SuppressKeyPress = True

                    If NomeCasella = "CmbAnnoStipendio" Then

                    Else

                        ' The arguments are forward, tab stops only, include nested controls and
                        ' wrap from the last control to the first.
                        Me.SelectNextControl(Me.ActiveControl, _
                                                        True, True, True, True)

                    End If

                Else
                    e.SuppressKeyPress = True

                    If NomeCasella = "TxtCognome" Then

                    Else

                        Me.SelectNextControl(Me.ActiveControl, _
                                     False, True, True, True)
                    End If


                End If

        End Select

    End Sub


    Private Sub Controllo_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MTxtStipLordoDataDomanda.Leave, TxtNumeroRate.Leave, MtxtDataPresentazioneDomanda.Leave, TxtGiorniRiscattoRichiesti.Leave, TxtMesiRiscattoRichiesti.Leave, TxtAnniRiscattoRichiesti.Leave

        ' Leave and Enter together colour only the box that has focus: green while editing, blue
        ' once left.
        sender.backcolor = Color.Blue

    End Sub

    Private Sub Controllo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MTxtStipLordoDataDomanda.Enter, TxtNumeroRate.Enter, MtxtDataPresentazioneDomanda.Enter, TxtGiorniRiscattoRichiesti.Enter, TxtMesiRiscattoRichiesti.Enter, TxtAnniRiscattoRichiesti.Enter


        sender.backcolor = Color.Green

    End Sub

    Private Sub MTxtCambiaData(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles MtxtDataPresentazioneDomanda.TextChanged, TxtNumeroRate.TextChanged, TxtAnniRiscattoRichiesti.TextChanged, TxtGiorniRiscattoRichiesti.TextChanged, TxtMesiRiscattoRichiesti.TextChanged, TxtAnniTotaliPosseduti.TextChanged, TxtGiorniTotaliPosseduti.TextChanged, TxtMesiTotaliPosseduti.TextChanged, MTxtStipLordoDataDomanda.TextChanged, MTxtContributiVersati.TextChanged

        ' Only edits typed by the user are copied into the model. Text set from code, such as a
        ' mask change, is ignored here and cannot start a recalculation loop.
        If sender.focused = False Then
            Exit Sub
        End If

        Dim Numero As Integer = 0

        Dim NomeCasella As String = sender.name

        Try
            Select Case sender.name
                Case "MtxtDataPresentazioneDomanda"

                    C_Ricongiunzione.DataPresentazioneDomanda = CType(sender.text, Date)

                    ' The application date picks the salary input format: after 31/12/2001 euro with
                    ' decimals, after 1/1/1970 lire without decimals, otherwise no mask. Setting
                    ' CkLire also fires CkLire_CheckedChanged, which sets the same masks, so both
                    ' places must stay in step.
                    If C_Ricongiunzione.DataPresentazioneDomanda > #12/31/2001# Then

                        CkLire.Checked = False

                        MTxtStipLordoDataDomanda.Mask = "999 000,00"

                    ElseIf C_Ricongiunzione.DataPresentazioneDomanda > #1/1/1970# Then

                        CkLire.Checked = True

                        MTxtStipLordoDataDomanda.Mask = "999 999 000"

                    Else

                        MTxtStipLordoDataDomanda.Mask = ""

                    End If

                Case "TxtNumeroRate"

                    ' CShort and CDec convert through the Visual Basic runtime, so a text that is
                    ' not a number normally raises InvalidCastException rather than
                    ' FormatException.
                    C_Ricongiunzione.NumeroRate = CShort(sender.text)

                Case "TxtStipLordoDataDomanda", "MTxtStipLordoDataDomanda"

                    ' The salary text goes through CifreDigitate before CDec, so the mask's spaces
                    ' and separators are handled before the conversion.
                    C_Ricongiunzione.StipLordoDataDomanda = CDec(CifreDigitate(sender))

                Case "MTxtContributiVersati"

                    C_Ricongiunzione.ContributiVersati = CDec(CifreDigitate(sender))

                Case "TxtAnniRiscattoRichiesti"

                    C_Ricongiunzione.AnniRiscattoRichiesti_Fine92 = CShort(sender.text)

                Case "TxtMesiRiscattoRichiesti"

                    C_Ricongiunzione.MesiRiscattoRichiesti_Fine92 = CShort(sender.text)

                Case "TxtGiorniRiscattoRichiesti"

                    C_Ricongiunzione.GiorniRiscattoRichiesti = CShort(sender.text)

                Case "TxtAnniTotaliPosseduti"

                    C_Ricongiunzione.AnniTotaliPosseduti = CShort(sender.text)

                Case "TxtMesiTotaliPosseduti"

                    C_Ricongiunzione.MesiTotaliPosseduti = CShort(sender.text)

                Case "TxtGiorniTotaliPosseduti"

                    C_Ricongiunzione.GiorniTotaliPosseduti = CShort(sender.text)

            End Select

            ' Recalculation runs only after the assignment succeeds. Any exception above skips it
            ' and leaves the previous results on screen.
            ricalcola()


        Catch Formato_ex As System.FormatException

            ' A format error writes the class's error marker into the matching property, so the
            ' old good value is no longer kept. The error dialog appears only when the text is
            ' longer than 10 characters.
            EtiMsg("Il dato inseriro è errato" & _
                    ", Valori non aggiornati", 0, My.Forms.MdiFrmBase)

            AssegnaValoreErratoCasellaTesto_Punto(sender, C_Ricongiunzione)

            If sender.text.Length > 10 Then

                MostraErrore(Formato_ex, "Inserimento Dati")

            End If

        Catch ConstraintEx As System.Data.ConstraintException

            MostraErrore(ConstraintEx, "Calcola Riscatto")

        Catch InvalidEx As System.InvalidCastException

            ' A failed conversion with text of 10 characters or fewer is ignored. The property
            ' keeps its last valid value and no recalculation runs.
            If sender.text.Length > 10 Then

                ShowError()

            End If

        Catch ex As Exception

            MostraErrore(ex, "Calcola Riscatto")

        End Try

    End Sub


    ''' <summary>
    ''' Maps a box name to the same property MTxtCambiaData would set and writes ValoreErrato, or
    ''' DataErrata for the date, through DataPresentazioneDomandaP. ClasseCorrente and
    ''' EffettuaCalcolo are not read; the shared C_Ricongiunzione is written directly.
    ''' </summary>
    Friend Sub AssegnaValoreErratoCasellaTesto_Punto(ByVal sender As Object, _
                                            ByRef ClasseCorrente As Object, _
                                            Optional ByVal EffettuaCalcolo As Boolean = True)

        Select Case sender.name

            Case "MtxtDataPresentazioneDomanda"
                C_Ricongiunzione.DataPresentazioneDomandaP = _
                                        C_Ricongiunzione.DataErrata

            Case "TxtNumeroRate"

                C_Ricongiunzione.NumeroRate = C_Ricongiunzione.ValoreErrato


            Case "TxtStipLordoDataDomanda", "MTxtStipLordoDataDomanda"

                C_Ricongiunzione.StipLordoDataDomanda = _
                            C_Ricongiunzione.ValoreErrato

            Case "TxtAnniRiscattoRichiesti"

                C_Ricongiunzione.AnniRiscattoRichiesti_Fine92 = C_Ricongiunzione.ValoreErrato

            Case "TxtMesiRiscattoRichiesti"

                C_Ricongiunzione.MesiRiscattoRichiesti_Fine92 = C_Ricongiunzione.ValoreErrato

            Case "TxtGiorniRiscattoRichiesti"

                C_Ricongiunzione.GiorniRiscattoRichiesti = C_Ricongiunzione.ValoreErrato


            ' Boxes with no case here, such as MTxtContributiVersati and the three total-possessed
            ' boxes, only show a warning that names the control.
            Case Else

                MsgBox("Manca controllo " & sender.name _
                    , MsgBoxStyle.OkOnly, "Attenzione : Assegna Valore errato")

        End Select


    End Sub

    ''' <summary>
    ''' Runs the calculation and shows its outcome. The shared DatoErrore table is cleared both
    ''' before and after, the second time outside the Try, so neither earlier runs nor a caught
    ''' exception leave rows behind.
    ''' </summary>
    Private Sub Ricalcola()

        Try

            VbAvvioPensione.DsCalcoli.DatoErrore.Clear()

            C_Ricongiunzione.CalcoloEffettuato = C_Ricongiunzione.CalcolaRicongiunzione()

            ' When CalcolaRicongiunzione returns False, its DatoErrore text is shown. Otherwise an
            ' empty message with code -1 is sent. The labels are refreshed in both cases.
            If Not C_Ricongiunzione.CalcoloEffettuato Then

                EtiMsg(C_Ricongiunzione.DatoErrore, 0, My.Forms.MdiFrmBase)

            Else

                EtiMsg("", -1, My.Forms.MdiFrmBase)

            End If

            AggiornaEtichetteFormCor()

        Catch ex As System.Exception
            MostraErrore(ex, "Ricalcola Trasformazione")
        Finally
        End Try

        VbAvvioPensione.DsCalcoli.DatoErrore.Clear()


    End Sub

    Private Sub AggiornaEtichetteFormCor()

        Try

            ' A date not later than 1/1/1900 counts as not entered, so the label stays blank
            ' instead of showing a default date.
            If C_Ricongiunzione.DataPresentazioneDomanda > #1/1/1900# Then
                EtiDataPresentazioneDomanda.Text = C_Ricongiunzione.DataPresentazioneDomanda.ToShortDateString

            Else
                EtiDataPresentazioneDomanda.Text = ""
            End If

            ' The optional third argument selects the format: 4 for the two percentages, and 2 or
            ' 0 for amounts, chosen by the date test below.
            AggiornaEtichetta(C_Ricongiunzione.EtaAnni, EtiEtaAnni)
            AggiornaEtichetta(C_Ricongiunzione.EtaMesi, EtiEtaMesi)
            AggiornaEtichetta(C_Ricongiunzione.EtaGiorni, EtiEtaGiorni)

            AggiornaEtichetta(C_Ricongiunzione.EtaAnniArrotondati, _
                                                EtiAnniArrotondati)

            AggiornaEtichetta(C_Ricongiunzione.AnniTotaliPosseduti, _
                                        EtiAnniTotaliPosseduti)

            AggiornaEtichetta(C_Ricongiunzione.MesiTotaliPosseduti, _
                                EtiMesiTotaliPosseduti)

            AggiornaEtichetta(C_Ricongiunzione.GiorniTotaliPosseduti, _
                        EtiGiorniTotaliPosseduti)

            AggiornaEtichetta(C_Ricongiunzione.AnniTotaliArrotondati, _
                        EtiAnniTotaliArrotondati)

            AggiornaEtichetta(C_Ricongiunzione.MesiTotaliArrotondati, _
                        EtiMesiTotaliArrotondati)

            AggiornaEtichetta(C_Ricongiunzione.AnniRiscattoRichiesti_Fine92, _
                        EtiAnniRiscattoRichiesti)

            AggiornaEtichetta(C_Ricongiunzione.MesiRiscattoRichiesti_Fine92, _
                        EtiMesiRiscattoRichiesti)

            AggiornaEtichetta(C_Ricongiunzione.GiorniRiscattoRichiesti, _
                        EtiGiorniRiscattoRichiesti)

            AggiornaEtichetta(C_Ricongiunzione.AnniRichiestiArrotondati, _
                        EtiAnniRichiestiArrotondati)

            AggiornaEtichetta(C_Ricongiunzione.MesiRichiestiArrotondati, _
                        EtiMesiRichiestiArrotondati)

            AggiornaEtichetta(C_Ricongiunzione.PercentualeRiserva, _
                        EtiCoefficienteRiservaMatematica, 4)


            AggiornaEtichetta(C_Ricongiunzione.PercentualePensione, _
                        EtiAliquotaPensione, 4)


            Dim TipoFormatoEuro As Integer = 0

            ' Amounts use format 2 only for applications dated 1/1/2002 or later; earlier dates
            ' use 0, as the input mask.
            If Not (C_Ricongiunzione.DataPresentazioneDomanda < #1/1/2002#) Then
                TipoFormatoEuro = 2

            Else

                TipoFormatoEuro = 0

            End If



            AggiornaEtichetta(C_Ricongiunzione.StipLordoDataDomanda, _
                        EtiStipLordoDataDomanda, TipoFormatoEuro)

            AggiornaEtichetta(C_Ricongiunzione.StipTotaleLordoDataDomanda, _
                        EtiStipTotaleLordoDataDomanda, TipoFormatoEuro)

            AggiornaEtichetta(C_Ricongiunzione.ImportoTredicesima, EtiImportoTredicesima, _
                        TipoFormatoEuro)

            AggiornaEtichetta(C_Ricongiunzione.QuotaPensioneCorrispondente, _
                        EtiQuotaPensioneCorrispondente, TipoFormatoEuro)

            AggiornaEtichetta(C_Ricongiunzione.TotaleContributiRiscatto, _
                        EtiTotaleContributiRiscatto, TipoFormatoEuro)

            AggiornaEtichetta(C_Ricongiunzione.TotaleContributiRiscattoArrotondato, _
                        EtiTotaleContributiRiscattoArrotondato, TipoFormatoEuro)

            AggiornaEtichetta(C_Ricongiunzione.ContributiVersati, _
                        EtiContributiVersati, TipoFormatoEuro)

            AggiornaEtichetta(C_Ricongiunzione.ImportoRata, _
                        EtiImportoRata, TipoFormatoEuro)

            ' The duplicate labels copy the already formatted text, so they must follow the
            ' AggiornaEtichetta calls. The pension rate copy gains a percent sign.
            EtiAliquotaPensione1.Text = EtiAliquotaPensione.Text & "%"

            EtiStipTotaleLordoDataDomanda1.Text = EtiStipTotaleLordoDataDomanda.Text

            EtiCoefficienteRiservaMatematica1.Text = EtiCoefficienteRiservaMatematica.Text

            EtiQuotaPensioneCorrispondente1.Text = EtiQuotaPensioneCorrispondente.Text

        Catch ex As System.Exception

            MostraErrore(ex, "Etichette parzialmente aggiornate")

        End Try

    End Sub

    ''' <summary>
    ''' Runs both when the user toggles CkLire and when MTxtCambiaData sets it. An unchecked box
    ''' gives the euro mask with two decimals, a checked box gives the lire mask with whole amounts
    ''' only. For example, an application dated 15/03/2001 checks the box and gets the lire mask,
    ''' while 02/01/2002 clears it and gets the euro mask.
    ''' </summary>
    Private Sub CkLire_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkLire.CheckedChanged

        If CkLire.Checked = False Then
            MTxtStipLordoDataDomanda.Mask = "999 000,00"

        Else
            MTxtStipLordoDataDomanda.Mask = "999 999 000"
        End If
    End Sub


End Class
