' Shows a read-only report of career, salary, severance (TFS/TFR) and pension dates by binding
' labels and a grid to tables in the shared datasets exposed by VbAvvioPensione. On load the form
' lines up its left edge with FrmAnagrafe and then runs five binding routines one after another.
' Each routine has its own Try, so an error in one is reported through MostraErrore and the
' routines after it still run. The labels are bound straight to DataTables, so each one shows its
' column from that table's current row. Every column name has to match the table, or that Add
' throws and the rest of that routine's bindings are skipped.
Partial Public Class FrmResoconti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once, when the form is first shown. None of the binding routines depends on another, so
    ''' their order only decides which error message the user sees first.
    ''' </summary>
    Private Sub FrmResoconti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the horizontal position is copied from the FrmAnagrafe default instance, so the two
        ' forms line up in a column while Top keeps whatever the designer or the start position
        ' gives.
        Me.Left = FrmAnagrafe.Left
        ' Each routine adds new Binding objects, so calling these a second time on the same form
        ' would throw when the same property is bound again. They belong in Load and nowhere else.
        CarrieraBinding()
        PensioneBinding()
        StipendioBinding()
        TFS_TFRBinding()
        DatePensioneBinding()
    End Sub

    ''' <summary>
    ''' Binds the pension-date labels to the DatePensione table of DsResoconti. Formatting is on but
    ''' no format string is given, so dates and numbers are turned into text with the current
    ''' culture's default format.
    ''' </summary>
    Private Sub DatePensioneBinding()
        Try
            ' The bindings run in order inside one Try, so if this column is missing none of the
            ' labels below it is bound, and those labels keep their designer text.
            EtiDataPensioneAnticipata.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataPensioneAnticipata", True)
            EtiDataPensioneVecchiaia.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataPensioneVecchiaia", True)
            EtiDataPensioneDufficio.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataPensionedufficio", True)
            EtiData65Anni.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataCompimento65Anni", True)
            EtiDataPensioneQuota100.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataPensioneQuota100", True)
            EtiDataPensioneQuota102.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataPensioneQuota102", True)
            EtiDataPensioneQuota103.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataPensioneQuota103", True)
            EtiDataEtaOpzioneDonna.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataEtaOpzioneDonna", True)
            EtiData35AnniOpzioneDonna.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "Data35AnniOpzioneDonna", True)
            EtiDataOpzioneDonna.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataOpzioneDonna", True)
            ' The child count, required age, years and months are bound the same way as the dates,
            ' with no format string, so they show exactly as the culture turns the stored value
            ' into text.
            EtiFigliOpzioneDonna.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "NumeroFigliOpzioneDonna", True)
            EtiEtaNecessariaOpzioneDonna.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "EtaNecessariaOpzioneDonna", True)
            EtiDataCessazione.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataCessazione", True)
            EtiDataPensione_D.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "DataPensione", True)
            EtiAnniPensione.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "AnniPensione", True)
            EtiMesiPensione.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "MesiPensione", True)
            EtiAnniTotalizzazione.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "AnniTotalizzazione", True)
            EtiMesiTotalizzazione.DataBindings.Add("Text", VbAvvioPensione.DsResoconti.Tables("DatePensione"), "MesiTotalizzazione", True)
        Catch ex As Exception
            ' The stack trace is added to the message text, so the user sees where the failing
            ' binding was raised along with the routine's label.
            MostraErrore(ex, "Resoconto: Associazione Date Pensione " & ex.StackTrace, "")
        End Try
    End Sub

    Private Sub PensioneBinding()
        Try
        Catch ex As Exception
            MostraErrore(ex, "Resoconto: Associazione Pensione " & ex.StackTrace, "")
        End Try
    End Sub

    ''' <summary>
    ''' Binds the monthly salary breakdown to the StipendioMese table of DsCalcoli, a different
    ''' dataset from the one the date and TFS/TFR labels use. N2 shows two decimals with group
    ''' separators, so 1234.5 appears as 1.234,50 under an Italian culture. OnValidation only
    ''' matters for controls that can be edited, since a label never writes back to its source.
    ''' </summary>
    Private Sub StipendioBinding()
        Try

            EtiStipendioBase.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "StipendioBase", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiContingenzaBase.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ContingenzaBase", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiRetribuzioneProfessionale.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "RetribuzioneProfessionale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiAumentoContratto.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "AumentoContratto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiVacanzaContratto.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "VacanzaContratto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiOreAggiuntive.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "OreAggiuntive", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiAdpersonam.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "Adpersonam", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            ' A format string only works on values that can be formatted. If a column such as
            ' EtiImp03 holds text, N2 leaves the text unchanged.
            EtiImp03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiImp03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImp06.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiImp06", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            Imp06.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "Imp06", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipImpTredicesima.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpTredicesima", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTotaleImpStipendio.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "TotaleImpStipendio", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            ' The deductions are laid out as four numbered sets, 01 to 04. Each set binds four
            ' columns that share the number's suffix: the Eti, Etidi, Etisu and ImpRiduz columns.
            ' Adding a fifth deduction means adding all four controls and all four columns
            ' together.
            EtiTipoRiduzioni01.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni01.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni01.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni01.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTipoRiduzioni02.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni02.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni02.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni02.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTipoRiduzioni03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni03.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTipoRiduzioni04.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni04.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni04.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni04.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiRitTredicesima.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "EtiTredicesima", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRitTredicesima.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImpRiduzTredicesima", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTotRitStip.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "Totaleritenute", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            ' The taxable income, the tax credits, the regional tax, the tax itself and the net
            ' pay are only displayed here. None of these figures is worked out on this form.
            EtiStipImponibileIrpef.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "ImponibileIrpef", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetLavDip.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "DetLavDip", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetConiuge.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "DetConiuge", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetFigli.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "DetFigli", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetAltri.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "DetAltriFamiliari", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipIrpefRegionale.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "IrpefRegionale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiIrpefSuStip.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "Irpef", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSipendioNetto.DataBindings.Add("Text", VbAvvioPensione.DsCalcoli.Tables("StipendioMese"), "StipendioNetto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

        Catch ex As Exception
            MostraErrore(ex, "Resoconto: Associazione Stipendi " & ex.StackTrace, "")
        End Try
    End Sub


    ''' <summary>
    ''' Binds the TFS, TFR and combined-total labels through the typed table properties of
    ''' DsResoconti instead of Tables("..."). A wrong table name therefore fails at compile time,
    ''' but the column names are still strings that are checked only at run time.
    ''' </summary>
    Private Sub TFS_TFRBinding()
        Try

            With VbAvvioPensione.DsResoconti
                EtiBuonStipendioBase.DataBindings.Add("Text", .TFS, "StipendioBase", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonStipUtile.DataBindings.Add("Text", .TFS, "StipendioUtile", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                ' The year counts use N0, which rounds to a whole number, so a stored 12.6 is
                ' shown as 13 while the value in the table keeps its fraction.
                EtiBuonAnniValidi.DataBindings.Add("Text", .TFS, "AnniTFS", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
                EtiBuonAnniRuolo.DataBindings.Add("Text", .TFS, "AnniRuolo", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
                EtiBuonBuonuscitaAnniRuolo.DataBindings.Add("Text", .TFS, "BuonuscitaAnniRuolo", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

                EtiBuonTFSLordo.DataBindings.Add("Text", .TFS, "BuonuscitaLorda", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonRiduzione.DataBindings.Add("Text", .TFS, "ImportoRiduzione", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonEsente.DataBindings.Add("Text", .TFS, "ImportoEsente", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonImponibileIrpef.DataBindings.Add("Text", .TFS, "ImponibileIrpef", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                ' This percentage uses N3 to keep three decimals, so 23.4567 is shown as 23,457
                ' under an Italian culture, one more decimal than the amounts around it.
                EtiBuonPercMed.DataBindings.Add("Text", .TFS, "PERCirpefbuon", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")
                EtiBuonIrpef.DataBindings.Add("Text", .TFS, "ImportoIrpefBuon", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiBuonNetto.DataBindings.Add("Text", .TFS, "ImportoNettoBuon", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

                ' The TFR labels read the TFR table's current row, which can be a different row
                ' from the one the TFS labels above show, because each table has its own currency
                ' manager.
                EtiTfrAccantonato.DataBindings.Add("Text", .TFR, "QuotaAnnoTotale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTFRInteressiAccantonati.DataBindings.Add("Text", .TFR, "QuotaInteresseTotale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTFRLordo.DataBindings.Add("Text", .TFR, "ImportoTFRlordo", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTFRPercAccantonamento.DataBindings.Add("Text", .TFR, "PercSuQuotaAnno", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTFRIrpefSuAccantonamento.DataBindings.Add("Text", .TFR, "IrpefSuQuotaAnno", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTFRIrpefSuInteressi.DataBindings.Add("Text", .TFR, "IrpefSuQuotaInteresse", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
                EtiTfrNetto.DataBindings.Add("Text", .TFR, "ImportoTFRNetto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

                ' The combined date has no format string, like the pension dates, so it uses the
                ' culture's default date and time text.
                EtiDataTFS_TFR.DataBindings.Add("Text", .TFS_TFR, "DataTFS_TFR", True)
                EtiTFRTFSFinale.DataBindings.Add("Text", .TFS_TFR, "ImportoTotaleTFS_TFR_Netto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            End With
        Catch ex As Exception
            ' Unlike the date and salary routines, no context text is passed here, so the error
            ' the user sees does not say that it came from the TFS/TFR bindings.
            MostraErrore(ex, "", "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the career grid from the DatiCarriera table of DsCarriera.
    ''' </summary>
    Private Sub CarrieraBinding()
        Try
            ' This has to be set before DataSource. Otherwise the grid adds a column for every
            ' column in the table, next to the ones defined in the designer. With it off, only the
            ' designer columns whose DataPropertyName matches a table column show data.
            GrdCarriera.AutoGenerateColumns = False
            ' Tables returns Nothing for a table name it does not know, and a DataSource of
            ' Nothing leaves the grid empty without raising an error. So a misspelled table name
            ' here fails silently and is not reported through MostraErrore.
            GrdCarriera.DataSource = VbAvvioPensione.DsCarriera.Tables("DatiCarriera")
        Catch ex As Exception
            MostraErrore(ex, "", "")
        End Try
    End Sub

End Class
