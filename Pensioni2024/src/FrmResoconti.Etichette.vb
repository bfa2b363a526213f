' Keeps the report form's labels in step with the pension calculation. AggiornaEtichettePensione
' copies results from the shared VbAvvioPensione objects into labels and refreshes the TFS and TFR
' bindings, and AzzeraEtichette blanks the same labels again. TextChanged handlers react to these
' label writes: they mirror amounts into twin labels, derive two September dates from the old-age
' pension date, and toggle Eti12_13. Because the handlers fire during label writes and read the
' shared objects, those objects must be filled before the labels are set.
Partial Public Class FrmResoconti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copia il testo delle etichette importi nelle etichette collegate
    ''' </summary>
    Private Sub CambiaValore_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtiBuonRiduzione.TextChanged, EtiBuonImponibileIrpef.TextChanged, EtiBuonStipUtile.TextChanged, EtiBuonTFSLordo.TextChanged, EtiBuonBuonuscitaAnniRuolo.TextChanged
        ' The branch is chosen by the sender's Name, read through late binding on Object. Each
        ' branch copies the source text into its duplicate label, and if the copy throws it leaves
        ' the duplicate blank.
        Select Case sender.name

            ' The gross amount feeds both total labels, so the two totals always show the same
            ' text.
            Case "EtiBuonTFSLordo"

                Try
                    EtiBuonTotale.Text = EtiBuonTFSLordo.Text
                    EtiBuonTotale1.Text = EtiBuonTFSLordo.Text
                Catch ex As Exception
                    EtiBuonTotale.Text = ""
                    EtiBuonTotale1.Text = ""
                End Try
            Case "EtiBuonTassato"

                Try
                    EtiBuonImponibileIrpef0.Text = EtiBuonImponibileIrpef.Text
                Catch ex As Exception
                    EtiBuonImponibileIrpef0.Text = ""
                End Try

            Case "EtiBuonBuonuscitaAnniRuolo"

                Try
                    EtiTotalePerRiduzione.Text = EtiBuonBuonuscitaAnniRuolo.Text
                Catch ex As Exception
                    EtiTotalePerRiduzione.Text = ""
                End Try

            Case "EtiBuonStipUtile"

                Try
                    EtiBuonStipUtile_01.Text = EtiBuonStipUtile.Text
                Catch ex As Exception
                    EtiBuonStipUtile_01.Text = ""
                End Try

            Case "EtiBuonRiduzione"

                Try
                    EtiBuonRiduzione0.Text = EtiBuonRiduzione.Text
                Catch ex As Exception
                    EtiBuonRiduzione0.Text = ""
                End Try

            Case "EtiBuonImponibileIrpef"

                Try
                    EtiBuonImponibileIrpef0.Text = EtiBuonImponibileIrpef.Text
                Catch ex As Exception
                    EtiBuonImponibileIrpef0.Text = ""
                End Try
        End Select
    End Sub
    Private Sub EtiDataPensioneVecchiaia_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtiDataPensioneVecchiaia.TextChanged
        ' The year comes from DatiAnagrafe, not from the label's text, so the label change only
        ' acts as the trigger.
        Dim AnnoStringa As Integer = VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia.Year
        Dim MeseNumerico As Integer = VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia.Month
        ' 31 August of the pension year is the cut-off, and a later date pushes
        ' EtiDataPensioneVecchiaiaDufficio to the next year. For 15/10/2030 the labels get
        ' 1/9/2030 and 1/9/2031. For 10/03/2030, or 31/08/2030 at midnight, both get 1/9/2030.
        Dim DataRiferimento As Date = DateSerial(AnnoStringa, 8, 31)

        If VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia > DataRiferimento Then
            ' The Date is turned into text by implicit conversion in the current culture, not by
            ' ToShortDateString as used for EtiDataPensione.
            EtiDataPensioneVecchiaiaDomanda.Text = DateSerial(AnnoStringa, 9, 1)
            EtiDataPensioneVecchiaiaDufficio.Text = DateSerial(AnnoStringa + 1, 9, 1)
        Else
            EtiDataPensioneVecchiaiaDomanda.Text = DateSerial(AnnoStringa, 9, 1)
            EtiDataPensioneVecchiaiaDufficio.Text = DateSerial(AnnoStringa, 9, 1)
        End If
    End Sub
    Friend Sub AggiornaEtichettePensione()

        Try
            Try

                ' The label turns red when the calculation reports no pension is possible and
                ' green otherwise.
                If VbAvvioPensione.CAV_CalcoloPensione.PossibilitaPensione = False Then
                    EtiTipoPensione.BackColor = Color.Red
                Else
                    EtiTipoPensione.BackColor = Color.Green
                End If

                EtiTipoPensione.Text = VbAvvioPensione.CAV_CalcoloPensione.NomeTipoPensione

                EtiTipoCalcolo.Text = VbAvvioPensione.CAV_CalcoloPensione.NomeTipoCalcoloPensione

                ' Writing this label raises EtiDataPensione_TextChanged, so FlagContributivo12_13
                ' must already be current here. WinForms raises TextChanged only when the text
                ' actually changes, so an unchanged date does not rerun the handler.
                EtiDataPensione.Text = VbAvvioPensione.CAV_DatiCalcolati.DataPensione.ToShortDateString

                ' Amounts are passed with 2 as the last argument. Percentages are converted to
                ' Decimal with CDec first, and some of them pass 3 or -1000 instead, values that
                ' AggiornaEtichetta interprets.
                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.StipFinaleQuotaAMensile, EtiStipQuotaA, 2)

                AggiornaEtichetta(CDec(VbAvvioPensione.CAV_CalcoloPensione.PercentualeQuotaA), EtiPercQuotaA, -1000)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpPensQuotaAMensile, EtiPensQuotaA, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.StipMedioQuotaBMensile, EtiStipMedQuotaB, 2)

                AggiornaEtichetta(CDec(VbAvvioPensione.CAV_CalcoloPensione.PercentualeQuotaB), EtiPercQuotaB, -1000)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpPensQuotaBMensile, EtiPensQuotaB, 2)

                AggiornaEtichetta(CDec(VbAvvioPensione.CAV_CalcoloPensione.PercentualeTotale), EtiPercIIS, -1000)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpMontanteContributivoMensile, EtiImpMontanteContributivo, 2)

                AggiornaEtichetta(CDec(VbAvvioPensione.CAV_CalcoloPensione.PercentualeContributivo), EtiPercContributivo, 3)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpPensContributivoMensile, EtiPensContributivo, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpPensioneTotaleMensile, EtiPensioneTotale, 2)

                EtiTipoDetrazione.Text = VbAvvioPensione.CAV_CalcoloPensione.TipoDetrazioni

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpBaseDetrazioni, EtiBaseDetrazione, 2)

                AggiornaEtichetta(CDec(VbAvvioPensione.CAV_CalcoloPensione.PercentualeRiduzioneLegge95), EtiPercDetrazioni, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpDetrazLegge95, EtiDetrazioni, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpBaseOrfani, EtiBaseOrfani336, 2)

                AggiornaEtichetta(CDec(VbAvvioPensione.CAV_CalcoloPensione.PercentualeOrfani), EtiPercOrfani, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpAggiuntaOrfani, EtiAggiuntaOrfani, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpPensioneTotaleLordaMensile, EtiPensioneTotaleLorda, 2)

                ' The IRPEF taxable label shows the same monthly gross total as the line above.
                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpPensioneTotaleLordaMensile, EtiPensImponibileIrpef, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.DetrazLavDipendente, EtiPensDetLavDip, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.DetrazConiuge, EtiPensDetConiuge, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.DetrazFigli, EtiPensDetFigli, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.DetrazAltriFamiliari, EtiPensDetAltriFam, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.IrpefRegionaleMensile, EtiPensIrpefRegionale, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.IrpefSuPensioneMensile, EtiIrpefSuPens, 2)

                AggiornaEtichetta(VbAvvioPensione.CAV_CalcoloPensione.ImpPensioneNettaMensile, Etipensfinale, 2)

                ' The TFS and TFR rows get their taxes after they are added: under Mono the labels
                ' bound to them show those amounts only once their bindings are refreshed.
                CType(BindingContext(VbAvvioPensione.DsResoconti.TFS), CurrencyManager).Refresh()
                CType(BindingContext(VbAvvioPensione.DsResoconti.TFR), CurrencyManager).Refresh()
            Catch ex As Exception
                ' A failure stops the remaining assignments, so labels after the failing one keep
                ' their previous text. The message includes the stack trace.
                MostraErrore(ex, "Resoconto: Associazione Pensione " & ex.StackTrace, "")
            End Try
        Catch ex As Exception
            MostraErrore(ex, "Etichette parzialmente aggiornate", "")
        End Try
    End Sub

    Private Sub AggiornaCaselleTesto(Optional ByVal AggiornaPunto1 As Boolean = True)

    End Sub

    Private Sub AssegnaValoreErratoCasellaTesto(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub EtiDataPensione_TextChanged(sender As System.Object, e As System.EventArgs) Handles EtiDataPensione.TextChanged
        ' Eti12_13 follows the flag each time the pension date text changes, including when
        ' AzzeraEtichette blanks that date.
        If VbAvvioPensione.FlagContributivo12_13 Then
            Eti12_13.Visible = True
        Else
            Eti12_13.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Azzera il testo delle etichette del resoconto
    ''' </summary>
    Friend Sub AzzeraEtichette()
        ' These four labels are cleared outside the Try, so an exception here reaches the caller
        ' instead of being shown by MostraErrore.
        EtiData65Anni.Text = ""
        EtiData35AnniOpzioneDonna.Text = ""
        EtiDataPensioneDufficio.Text = ""
        EtiDataPensione_D.Text = ""
        Try
            ' Green matches the colour AggiornaEtichettePensione uses when a pension is possible,
            ' so the blank form starts in that state.
            EtiTipoPensione.BackColor = Color.Green
            EtiTipoPensione.Text = ""
            EtiTipoCalcolo.Text = ""
            ' Blanking the date raises EtiDataPensione_TextChanged, which reads
            ' FlagContributivo12_13 again and sets Eti12_13 from it.
            EtiDataPensione.Text = ""
            EtiStipQuotaA.Text = ""
            EtiPercQuotaA.Text = ""
            EtiPensQuotaA.Text = ""
            EtiStipMedQuotaB.Text = ""
            EtiPercQuotaB.Text = ""
            EtiPensQuotaB.Text = ""
            EtiPercIIS.Text = ""
            EtiImpMontanteContributivo.Text = ""
            EtiPercContributivo.Text = ""
            EtiPensContributivo.Text = ""
            EtiPensioneTotale.Text = ""
            EtiTipoDetrazione.Text = ""
            EtiBaseDetrazione.Text = ""
            EtiPercDetrazioni.Text = ""
            EtiDetrazioni.Text = ""
            EtiBaseOrfani336.Text = ""
            EtiPercOrfani.Text = ""
            EtiAggiuntaOrfani.Text = ""
            EtiPensioneTotaleLorda.Text = ""
            EtiPensImponibileIrpef.Text = ""
            EtiPensDetLavDip.Text = ""
            EtiPensDetConiuge.Text = ""
            EtiPensDetFigli.Text = ""
            EtiPensDetAltriFam.Text = ""
            EtiPensIrpefRegionale.Text = ""
            EtiIrpefSuPens.Text = ""
            Etipensfinale.Text = ""
        Catch ex As Exception
            ' Labels cleared before the failure stay blank, and those after it keep their old
            ' text.
            MostraErrore(ex, "Etichette parzialmente Azzerate", "")
        End Try
    End Sub
End Class
