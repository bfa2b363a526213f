''' <summary>
''' Windows form that gathers the inputs for the calculation run by a single ClsCalcoloRiscatto
''' instance and shows its results. On load it copies the birth date and the legal start date from
''' DatiAnagrafe and runs a first calculation. After that, each edit in a focused input field is
''' parsed into the matching property of that instance, and then Ricalcola calls
''' CalcolaRiscatto("82_97") and repaints every result label. When parsing fails, the property gets
''' the class's error marker instead of keeping its old value. The submission date sets both the
''' salary input mask (lire or euro) and the number of decimals shown for amounts.
''' </summary>
Public Class FrmCalcoloRiscatto8297

    ''' <summary>
    ''' The one calculator shared by every handler here: the input handlers write into it, and
    ''' Ricalcola and the label refresh read its results back, so it holds the form's entire state.
    ''' </summary>
    Dim C_RiscattoUniversita As New ClsCalcoloRiscatto


    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Dispose()
    End Sub

    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        Ricalcola()
    End Sub

    ''' <summary>
    ''' The summary step runs before the personal data is copied. A bad DataImmissioneGiuridicaP
    ''' string makes DateTime.Parse throw, which is reported through ShowError. Ricalcola sits
    ''' outside the Try, so a first calculation and label refresh happen even when loading fails
    ''' part-way.
    ''' </summary>
    Private Sub FrmRiscattoUniversità_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            CalcolaRiepilogoStipendiDa96()


            C_RiscattoUniversita.DataNascita = DatiAnagrafe.DataNascita

            C_RiscattoUniversita.DataImmissioneGiuridica = DateTime.Parse(DatiAnagrafe.DataImmissioneGiuridicaP)
            EtiDataNascita.Text = C_RiscattoUniversita.DataNascita.ToShortDateString
            EtiSesso.Text = DatiAnagrafe.Sesso

        Catch ex As Exception
            ShowError()
        End Try
        Ricalcola()


    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control and Ctrl+Enter to the previous one; SuppressKeyPress
    ''' keeps the key out of the field. None of the six controls wired here is named
    ''' CmbAnnoStipendio or TxtCognome, so for them focus always moves.
    ''' </summary>
    Private Sub Tasto_Down(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAnniRiscattoRichiesti.KeyDown, TxtMesiRiscattoRichiesti.KeyDown, TxtGiorniRiscattoRichiesti.KeyDown, TxtNumeroRate.KeyDown, MtxtDataPresentazioneDomanda.KeyDown, MTxtStipLordoDataDomanda.KeyDown

        Dim NomeControllo As String = sender.name
        Dim Key As Integer = e.KeyValue

        Select Case Key
            Case Keys.Enter

                If e.Control = False Then
                    e.SuppressKeyPress = True
                    If NomeControllo = "CmbAnnoStipendio" Then
                    Else
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                Else
                    e.SuppressKeyPress = True
                    If NomeControllo = "TxtCognome" Then
                    Else
                        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                    End If
                End If
            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' Together with Controllo_Enter, this colours a field green while it has focus and blue once
    ''' it has been left.
    ''' </summary>
    Private Sub Controllo_Lascia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataPresentazioneDomanda.Leave, TxtNumeroRate.Leave, MTxtStipLordoDataDomanda.Leave, TxtAnniRiscattoRichiesti.Leave, TxtMesiRiscattoRichiesti.Leave, TxtGiorniRiscattoRichiesti.Leave
        sender.backcolor = Color.Blue

    End Sub
    Private Sub Controllo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataPresentazioneDomanda.Enter, TxtNumeroRate.Enter, MTxtStipLordoDataDomanda.Enter, TxtAnniRiscattoRichiesti.Enter, TxtMesiRiscattoRichiesti.Enter, TxtGiorniRiscattoRichiesti.Enter
        sender.backcolor = Color.Green
    End Sub
    ''' <summary>
    ''' The focus test makes only user typing count: text set from code, as in CmdDatiProva or after
    ''' a mask change, reaches no property through this handler. Every accepted value is followed at
    ''' once by a full recalculation.
    ''' </summary>
    Private Sub MTxtCambiaData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MTxtStipLordoDataDomanda.TextChanged, TxtGiorniTotaliPosseduti.TextChanged, TxtNumeroRate.TextChanged, TxtGiorniRiscattoRichiesti.TextChanged, TxtMesiTotaliPosseduti.TextChanged, TxtMesiRiscattoRichiesti.TextChanged, TxtAnniTotaliPosseduti.TextChanged, TxtAnniRiscattoRichiesti.TextChanged, MtxtDataPresentazioneDomanda.TextChanged
        Dim Id As Integer
        Dim Nomectl As String

        If sender.focused = False Then Exit Sub
        Id = 0

        Nomectl = sender.Name
        Try
            Select Case sender.name

                Case "MtxtDataPresentazioneDomanda"
                    ' A half-typed masked date fails DateTime.Parse with a FormatException, so the
                    ' property gets the error date until the date is complete.
                    C_RiscattoUniversita.DataPresentazioneDomanda = DateTime.Parse(sender.text)
                    ' Dates after 31/12/2001 switch to euro, dates after 1/1/1970 to lire, and
                    ' anything earlier clears the amount mask. Changing CkLire.Checked raises
                    ' CkLire_CheckedChanged, which resets the mask; a cleared mask is reset too.
                    If C_RiscattoUniversita.DataPresentazioneDomanda > (#12/31/2001#) Then
                        CkLire.Checked = False
                        ' If the box is already unchecked, setting Checked to False raises no
                        ' event, so the handler is called directly only when an earlier pre-1970
                        ' date has emptied the mask.
                        If MTxtStipLordoDataDomanda.Mask = "" Then CkLire_CheckedChanged(CkLire, EventArgs.Empty)
                    ElseIf C_RiscattoUniversita.DataPresentazioneDomanda > (#1/1/1970#) Then
                        CkLire.Checked = True
                        If MTxtStipLordoDataDomanda.Mask = "" Then CkLire_CheckedChanged(CkLire, EventArgs.Empty)
                    Else
                        MTxtStipLordoDataDomanda.Mask = ""


                    End If

                Case "TxtNumeroRate"
                    ' Empty text throws FormatException. A number above 32767 throws
                    ' OverflowException, which is not a FormatException and ends in the general
                    ' handler below.
                    C_RiscattoUniversita.NumeroRate = Int16.Parse(sender.text)
                Case "TxtStipLordoDataDomanda", "MTxtStipLordoDataDomanda"
                    ' The digits kept by CifreDigitate are parsed as Single, which holds whole
                    ' numbers exactly only up to 16,777,216, so a larger lire amount may be
                    ' rounded.
                    C_RiscattoUniversita.StipLordoDataDomanda = Single.Parse(CifreDigitate(sender))
                Case "TxtAnniRiscattoRichiesti"
                    C_RiscattoUniversita.AnniRiscattoRichiesti = Int16.Parse(sender.text)
                Case "TxtMesiRiscattoRichiesti"
                    C_RiscattoUniversita.MesiRiscattoRichiesti = Int16.Parse(sender.text)
                Case "TxtGiorniRiscattoRichiesti"
                    C_RiscattoUniversita.GiorniRiscattoRichiesti = Int16.Parse(sender.text)
                Case "TxtAnniTotaliPosseduti"
                    ' The three totals are passed through as raw text; this form does no parsing
                    ' or range checking on them.
                    C_RiscattoUniversita.TxAnniTotaliPosseduti = sender.text
                Case "TxtMesiTotaliPosseduti"
                    C_RiscattoUniversita.TxMesiTotaliPosseduti = sender.text
                Case "TxtGiorniTotaliPosseduti"
                    C_RiscattoUniversita.TxGiorniTotaliPosseduti = sender.text


            End Select
            Call Ricalcola()
        Catch ex As FormatException
            ' The message bar reports the error, then the edited field's property is replaced by
            ' the class's error marker, so the calculation never runs on the last valid value.
            Call EtiMsg("Il dato inseriro è errato, Valori non aggiornati", 0, MdiFrmBase)


            Call AssegnaValoreErratoCasellaTesto_Punto(sender, C_RiscattoUniversita)
            ' Short text only updates the message bar. A detailed dialog appears only past 10
            ' characters, so it does not pop up while a value is still being typed.
            If sender.text.length > 10 Then




                Call MostraErrore(ex, "Inserimento Dati", "")


            End If


        Catch ex As ConstraintException

            ' Reported with the calculation title because it is raised by the class rather than by
            ' the typed text.
            Call MostraErrore(ex, "Calcola Riscatto", "")
        Catch ex As InvalidCastException
            ' As with format errors, the dialog appears only when the text is longer than 10
            ' characters.
            If sender.text.length > 10 Then


                ShowError()


            End If

        Catch ex As Exception

            Call MostraErrore(ex, "Calcola Riscatto", "")
        End Try


    End Sub
    ''' <summary>
    ''' Maps a control name to its property and stores an error marker there: DataErrata for the
    ''' submission date, ValoreErrato for the numeric fields. Every write goes to
    ''' C_RiscattoUniversita. Any other control, including the three totals fields, ends in a
    ''' message box that names the control.
    ''' </summary>
    Friend Sub AssegnaValoreErratoCasellaTesto_Punto(ByVal sender As System.Object, ByRef ClasseCorrente As Object, Optional ByVal EffettuaCalcolo As Boolean = True)

        Dim NomeControllo As Object

        NomeControllo = sender.name


        If NomeControllo = "MtxtDataPresentazioneDomanda" Then
            C_RiscattoUniversita.DataPresentazioneDomanda = C_RiscattoUniversita.DataErrata


        ElseIf NomeControllo = "TxtNumeroRate" Then
            C_RiscattoUniversita.NumeroRate = C_RiscattoUniversita.ValoreErrato
        ElseIf NomeControllo = "TxtStipLordoDataDomanda" OrElse NomeControllo = "MTxtStipLordoDataDomanda" Then
            C_RiscattoUniversita.StipLordoDataDomanda = C_RiscattoUniversita.ValoreErrato

        ElseIf NomeControllo = "TxtAnniRiscattoRichiesti" Then
            C_RiscattoUniversita.AnniRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
        ElseIf NomeControllo = "TxtMesiRiscattoRichiesti" Then
            C_RiscattoUniversita.MesiRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato
        ElseIf NomeControllo = "TxtGiorniRiscattoRichiesti" Then
            C_RiscattoUniversita.GiorniRiscattoRichiesti = C_RiscattoUniversita.ValoreErrato

        Else
            MsgBox("Manca controllo " & sender.name, MsgBoxStyle.OkOnly, "Attenzione : Assegna Valore errato")
        End If
    End Sub
    ''' <summary>
    ''' Clears the shared DatoErrore table, asks the class to calculate, and shows its error text in
    ''' the message bar when it returns False; a True result clears the bar. The table is cleared
    ''' again after the Try, so it is left empty even when the calculation throws.
    ''' </summary>
    Private Sub Ricalcola()
        Try

            VbAvvioPensione.DsCalcoli.DatoErrore.Clear()

            C_RiscattoUniversita.CalcoloEffettuato = C_RiscattoUniversita.CalcolaRiscatto("82_97")


            If C_RiscattoUniversita.CalcoloEffettuato = False Then
                Call EtiMsg(C_RiscattoUniversita.DatoErrore, 0, MdiFrmBase)
            Else
                Call EtiMsg("", -1, MdiFrmBase)
            End If

            ' Labels are refreshed whether or not the calculation succeeded, so partial or marker
            ' values can appear next to the error message.
            Call AggiornaEtichetteFormCor()

        Catch ex As Exception
            Call MostraErrore(ex, "Ricalcola Trasformazione", "")
        Finally

        End Try
        VbAvvioPensione.DsCalcoli.DatoErrore.Clear()
    End Sub


    ''' <summary>
    ''' Writes every result into its label: ages and periods with 0 decimals, percentages with 4,
    ''' and amounts with Nd. One failing update skips all the labels after it, which is why the
    ''' message calls them partially updated.
    ''' </summary>
    Private Sub AggiornaEtichetteFormCor()
        Dim Nd As Integer
        Try

            EtiDataPresentazioneDomanda.Text = C_RiscattoUniversita.DataPresentazioneDomanda.ToShortDateString

            Call AggiornaEtichetta(C_RiscattoUniversita.EtaAnni, EtiEtaAnni, 0)

            Call AggiornaEtichetta(C_RiscattoUniversita.EtaMesi, EtiEtaMesi, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.EtaGiorni, EtiEtaGiorni, 0)

            Call AggiornaEtichetta(C_RiscattoUniversita.EtaAnniArrotondati, EtiAnniArrotondati, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.AnniTotaliPosseduti, EtiAnniTotaliPosseduti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.MesiTotaliPosseduti, EtiMesiTotaliPosseduti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.GiorniTotaliPosseduti, EtiGiorniTotaliPosseduti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.AnniTotaliArrotondati, EtiAnniTotaliArrotondati, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.MesiTotaliArrotondati, EtiMesiTotaliArrotondati, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.AnniRiscattoRichiesti, EtiAnniRiscattoRichiesti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.MesiRiscattoRichiesti, EtiMesiRiscattoRichiesti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.GiorniRiscattoRichiesti, EtiGiorniRiscattoRichiesti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.AnniRichiestiArrotondati, EtiAnniRichiestiArrotondati, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.MesiRichiestiArrotondati, EtiMesiRichiestiArrotondati, 0)

            Call AggiornaEtichetta(C_RiscattoUniversita.PercentualeRiserva, EtiCoefficienteRiservaMatematica, 4)
            Call AggiornaEtichetta(C_RiscattoUniversita.PercentualePensione, EtiAliquotaPensione, 4)


            ' The mask and decimal thresholds agree for parsed dates: 31/12/2001 is not after
            ' 31/12/2001, so it gets the lire mask and 0 decimals, while 1/1/2002 gets the euro
            ' mask and 2 decimals.
            Nd = 0
            ' Amounts from 1/1/2002 show 2 decimals; earlier amounts show none, as the input mask.
            If C_RiscattoUniversita.DataPresentazioneDomanda >= #1/1/2002# Then
                Nd = 2

            Else
                Nd = 0
            End If

            Call AggiornaEtichetta(C_RiscattoUniversita.StipLordoDataDomanda, EtiStipLordoDataDomanda, Nd)

            Call AggiornaEtichetta(C_RiscattoUniversita.StipTotaleLordoDataDomanda, EtiStipTotaleLordoDataDomanda, Nd)
            Call AggiornaEtichetta(C_RiscattoUniversita.ImportoTredicesima, EtiImportoTredicesima, Nd)

            Call AggiornaEtichetta(C_RiscattoUniversita.QuotaPensioneCorrispondente, EtiQuotaPensioneCorrispondente, Nd)
            Call AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscatto, EtiTotaleContributiRiscatto, Nd)


            Call AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscattoArrotondato, EtiTotaleContributiRiscattoArrotondato, Nd)

            Call AggiornaEtichetta(C_RiscattoUniversita.ImportoRata, EtiImportoRata, Nd)

            ' The duplicate labels copy the text already formatted above, so they must come after
            ' the primary labels are set.
            EtiAliquotaPensione1.Text = EtiAliquotaPensione.Text & "%"
            EtiStipTotaleLordoDataDomanda1.Text = EtiStipTotaleLordoDataDomanda.Text
            EtiCoefficienteRiservaMatematica1.Text = EtiCoefficienteRiservaMatematica.Text
            EtiQuotaPensioneCorrispondente1.Text = EtiQuotaPensioneCorrispondente.Text


        Catch ex As Exception
            Call MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try


    End Sub

    ''' <summary>
    ''' Repaints the same labels as AggiornaEtichetteFormCor except the submission date and the
    ''' instalment amount, and returns True even after an error has been caught.
    ''' </summary>
    Private Function EldazaAggiornaEtichetteFrmRiscattoUniversita() As Boolean
        Dim Nd As Integer = 0
        Try

            Call AggiornaEtichetta(C_RiscattoUniversita.EtaAnni, EtiEtaAnni, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.EtaMesi, EtiEtaMesi, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.EtaGiorni, EtiEtaGiorni, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.EtaAnniArrotondati, EtiAnniArrotondati, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.AnniTotaliPosseduti, EtiAnniTotaliPosseduti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.MesiTotaliPosseduti, EtiMesiTotaliPosseduti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.GiorniTotaliPosseduti, EtiGiorniTotaliPosseduti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.AnniTotaliArrotondati, EtiAnniTotaliArrotondati, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.MesiTotaliArrotondati, EtiMesiTotaliArrotondati, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.AnniRiscattoRichiesti, EtiAnniRiscattoRichiesti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.MesiRiscattoRichiesti, EtiMesiRiscattoRichiesti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.GiorniRiscattoRichiesti, EtiGiorniRiscattoRichiesti, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.AnniRichiestiArrotondati, EtiAnniRichiestiArrotondati, 0)
            Call AggiornaEtichetta(C_RiscattoUniversita.MesiRichiestiArrotondati, EtiMesiRichiestiArrotondati, 0)

            Call AggiornaEtichetta(C_RiscattoUniversita.PercentualeRiserva, EtiCoefficienteRiservaMatematica, 4)
            Call AggiornaEtichetta(C_RiscattoUniversita.PercentualePensione, EtiAliquotaPensione, 4)

            If C_RiscattoUniversita.DataPresentazioneDomanda >= #1/1/2002# Then
                Nd = 2

            Else
                Nd = 0
            End If

            Call AggiornaEtichetta(C_RiscattoUniversita.StipLordoDataDomanda, EtiStipLordoDataDomanda, Nd)

            Call AggiornaEtichetta(C_RiscattoUniversita.StipTotaleLordoDataDomanda, EtiStipTotaleLordoDataDomanda, Nd)
            Call AggiornaEtichetta(C_RiscattoUniversita.ImportoTredicesima, EtiImportoTredicesima, Nd)

            Call AggiornaEtichetta(C_RiscattoUniversita.QuotaPensioneCorrispondente, EtiQuotaPensioneCorrispondente, Nd)

            Call AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscatto, EtiTotaleContributiRiscatto, Nd)
            Call AggiornaEtichetta(C_RiscattoUniversita.TotaleContributiRiscattoArrotondato, EtiTotaleContributiRiscattoArrotondato, Nd)

            EtiAliquotaPensione1.Text = EtiAliquotaPensione.Text & "%"
            EtiStipTotaleLordoDataDomanda1.Text = EtiStipTotaleLordoDataDomanda.Text
            EtiCoefficienteRiservaMatematica1.Text = EtiCoefficienteRiservaMatematica.Text
            EtiQuotaPensioneCorrispondente1.Text = EtiQuotaPensioneCorrispondente.Text

        Catch ex As Exception
            Call MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try
        Return True
    End Function

    ''' <summary>
    ''' In MaskedTextBox masks, 9 is an optional digit and 0 a required one. Unchecked gives an
    ''' amount with two decimal digits; checked gives a whole number with up to nine digits.
    ''' </summary>
    Private Sub CkLire_CheckedChanged(sender As Object, e As EventArgs) Handles CkLire.CheckedChanged
        If CkLire.Checked = False Then
            MTxtStipLordoDataDomanda.Mask = ("999 000,00")
        Else
            MTxtStipLordoDataDomanda.Mask = ("999 999 000")
        End If
    End Sub

    ''' <summary>
    ''' Fills the form with a sample case dated 1989, so lire apply. None of these controls has
    ''' focus, so MTxtCambiaData parses nothing, and each value is copied into the class by hand
    ''' below. Months and days requested are not set and keep whatever the class already holds.
    ''' </summary>
    Private Sub CmdDatiProva_Click(sender As Object, e As EventArgs) Handles CmdDatiProva.Click
        MtxtDataPresentazioneDomanda.Text = "14/09/1989"
        MTxtStipLordoDataDomanda.Text = " 15807192"
        TxtAnniRiscattoRichiesti.Text = "4"
        TxtAnniTotaliPosseduti.Text = "12"
        TxtMesiTotaliPosseduti.Text = "3"
        TxtGiorniTotaliPosseduti.Text = "15"
        TxtNumeroRate.Text = "48"
        C_RiscattoUniversita.DataPresentazioneDomanda = DateTime.Parse(MtxtDataPresentazioneDomanda.Text)
        ' Set after the date so the salary box takes the lire mask before the sample amount is
        ' read.
        CkLire.Checked = True
        ' Under Mono the new mask drops the text, so the sample salary is typed again.
        MTxtStipLordoDataDomanda.Text = " 15807192"
        C_RiscattoUniversita.NumeroRate = Int16.Parse(TxtNumeroRate.Text)
        ' Parsed only after the text has been typed again, so the number is read through the lire
        ' mask.
        C_RiscattoUniversita.StipLordoDataDomanda = Single.Parse(CifreDigitate(MTxtStipLordoDataDomanda))
        C_RiscattoUniversita.AnniRiscattoRichiesti = Int16.Parse(TxtAnniRiscattoRichiesti.Text)

        C_RiscattoUniversita.TxAnniTotaliPosseduti = TxtAnniTotaliPosseduti.Text
        C_RiscattoUniversita.TxMesiTotaliPosseduti = TxtMesiTotaliPosseduti.Text
        C_RiscattoUniversita.TxGiorniTotaliPosseduti = TxtGiorniTotaliPosseduti.Text
        Call Ricalcola()
    End Sub
End Class
