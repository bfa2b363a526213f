Imports Xunit
Imports Pensioni_2024

''' <summary>
''' Jobs 1, 2 and 4: the start behind the expiry check, the start screen and the information box.
''' </summary>
<Collection("Programma")>
Public Class AvvioTests

    ''' <summary>
    ''' Each test in the "Programma" collection runs one at a time, because they all share the
    ''' program's global datasets and forms.
    ''' </summary>
    <Fact>
    Public Sub Job1_Startup_fills_every_table_from_the_databases()
        ' These tables only have to exist in DsArcPensDip. Rows are then required only of
        ' TabMansione.
        For Each Tabella As String In {"Anagrafe", "TabMansione", "TipoPensione", "TipoPreruolo", "DatiPeriodiPensione", "ServiziPreruolo", "ServiziRuolo", "CompensiMensiliTotali", "CompensiMensiliDirigenti"}
            Assert.True(DsArcPensDip.Tables.Contains(Tabella), Tabella)
        Next
        Assert.True(DsArcPensDip.TabMansione.Rows.Count > 0)
        Assert.True(DsCarriera.TabMotivazione_Archivio.Rows.Count > 0)
        ' If a listed table were missing, DsStipendi.Tables(name) would find nothing and the Rows
        ' access would end the test with an exception, not with the named assertion.
        For Each Tabella As String In {"PercentualePensioneContributivo", "PosizioniRetributive", "Stipendi", "Funzione", "VacaAumenti", "Contingenza", "CompensoAggiuntivo", "IndicePIL", "AnniScolastici", "ElementoPerequativo", "Vacanza_Contratto", "IndiciIstat", "QDateStipendi"}
            Assert.True(DsStipendi.Tables(Tabella).Rows.Count > 0, Tabella)
        Next
        For Each Tabella As String In {"AliquoteIrpef", "DateIrpef", "IrpefRegione", "PensioneMinima"}
            Assert.True(DsIrpef.Tables(Tabella).Rows.Count > 0, Tabella)
        Next
        Assert.True(DsRiscatto.Percentuali_Riscatto_Laurea.Rows.Count > 0)
        Assert.True(DsArchivi.RequisitiPensioneVecchiaia.Rows.Count > 0)
        Assert.True(DsArchivi.ImportoMassimoPensionabileContributivo.Rows.Count > 0)
        ' No employee saved on exit: the program starts on "NESSUNO".
        Assert.Equal("NESSUNO", DatiAnagrafe.CodiceDipende)
    End Sub

    <Fact>
    Public Sub Job1_A_second_start_reads_the_paths_from_PensSET()
        ' The current paths are saved so the Finally block can restore them for the other tests
        ' that share this state.
        Dim Stipendi As String = VbAvvioPensione.DatabaseStipendi
        Dim PensDip As String = VbAvvioPensione.DatabaseArcPensDip
        Try
            ' The flag is set before writing so the read can show that it round-trips through the
            ' file.
            VbAvvioPensione.FlagSalvaAlluscita = "N"
            Assert.True(VbAvvioPensione.ScrivePensSET())
            ' Blanking the paths means that equal values after the read can only have come from
            ' PensSET.
            VbAvvioPensione.DatabaseStipendi = ""
            VbAvvioPensione.DatabaseArcPensDip = ""

            ' LeggePensSET is reached by name through Programma.Chiama, and its result is
            ' converted with CBool.
            Assert.True(CBool(Programma.Chiama("LeggePensSET")))

            Assert.Equal(Stipendi, VbAvvioPensione.DatabaseStipendi)
            Assert.Equal(PensDip, VbAvvioPensione.DatabaseArcPensDip)
            Assert.Equal(Programma.CartellaArchivi, VbAvvioPensione.CartellaArchivi)
            Assert.Equal("N", VbAvvioPensione.FlagSalvaAlluscita)
        Finally
            ' Deleting the file makes the next read find nothing, which is the case asserted after
            ' the block.
            VbAvvioPensione.CancellaPensSET()
            VbAvvioPensione.DatabaseStipendi = Stipendi
            VbAvvioPensione.DatabaseArcPensDip = PensDip
        End Try
        ' Without the file the program falls back on the archive search.
        Assert.False(CBool(Programma.Chiama("LeggePensSET")))
        ' A settings file that cannot be created (here a folder holds its name) is reported as
        ' not written, with the administrator message, instead of an exception.
        Dim Avviso As String = ""
        ' ScrivePensSET blocks while its message box is open. This timer ticks every 100 ms on the
        ' UI thread to find the box, record its title and close it.
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick, Sub()
                                      Dim Box As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.Modal AndAlso F.Visible)
                                      If Box Is Nothing Then Return
                                      ' The timer is stopped before closing the box, so a later
                                      ' tick cannot act on some other form.
                                      Orologio.Stop()
                                      Avviso = Box.Text
                                      Box.Close()
                                  End Sub
        ' A directory named PensSET.dat in the startup folder stops the file of that name from
        ' being created.
        Dim Cartella As String = IO.Path.Combine(Application.StartupPath, "PensSET.dat")
        IO.Directory.CreateDirectory(Cartella)
        Try
            Orologio.Start()
            Assert.False(VbAvvioPensione.ScrivePensSET())
        Finally
            Orologio.Dispose()
            ' The directory is still empty here, so a non-recursive delete is enough.
            IO.Directory.Delete(Cartella)
        End Try
        Assert.Equal("ATTENZIONE", Avviso)
    End Sub

    <Fact>
    Public Sub Job1_Main_window_opens_with_its_panels_and_status_bar()
        ' The default instance from My.Forms is used, so the child forms checked below are the
        ' same instances the main window holds.
        Dim Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
        Base.Show()
        Try
            Assert.Equal("TlpAnagrafe", Pensioni_2024.My.MyProject.Forms.FrmAnagrafe.Parent.Name)
            Assert.Equal("TlpAnagrafe", Pensioni_2024.My.MyProject.Forms.FrmTabellaSup.Parent.Name)
            Assert.Equal("TlpAnagrafe", Pensioni_2024.My.MyProject.Forms.FrmResoconti.Parent.Name)
            ' Panel 2 shows the employee code. Panel 4 shows today's date in the current culture's
            ' short format.
            Assert.Equal("NESSUNO", Base.BarraStato.Panels(2).Text)
            Assert.Equal(Today.ToShortDateString, Base.BarraStato.Panels(4).Text)
        Finally
            ' The window is hidden, not closed, so its default instance stays usable by later
            ' tests.
            Base.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Job2_Start_screen_shows_version_user_expiry_and_notice_and_stays_after_Registra()
        ' Shown modeless, so the labels can be read straight away without a dialog loop.
        Using Avvio As New FrmAvvioPensione
            Avvio.Show()
            Assert.Equal("Utente Non Registrato", Avvio.EtiNomeUtente.Text)
            Assert.True(Avvio.CmdRegistra.Visible)
            Assert.Equal("01/03/2025", Avvio.EtiDataScadenza.Text)
            Assert.Contains(My.Application.Info.Version.ToString, Avvio.EtiVersione.Text)
            ' Past the expiry date, the warning is on.
            Assert.True(Avvio.EtiScadenza.Visible)
            Assert.Contains("calcola in modo solo approssimativo", Avvio.EtiNotifica.Text)
            ' FrmInforma later shows this same ProPro.Informa text.
            Assert.Equal(Avvio.EtiNotifica.Text, ProPro.Informa)
            Avvio.Hide()
        End Using
        ' Shown as Main shows it: "Registra" opens the registration form, and once that is closed
        ' with "Chiudi" the start screen still waits for "Avanti" or "Esci" (here the test closes it).
        Using Avvio As New FrmAvvioPensione
            ' Passo counts the steps: 0 waits for the start screen, 1 for the registration form, 2
            ' for the start screen again, and 3 means it was dismissed.
            Dim Passo As Integer = 0
            Dim Timer As New Timer With {.Interval = 100}
            AddHandler Timer.Tick, Sub()
                                       Dim Dialogo As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.Modal AndAlso F.Visible)
                                       If Passo = 0 AndAlso Dialogo Is Avvio Then
                                           Passo = 1
                                           ' The click is posted with BeginInvoke so the Tick
                                           ' handler returns before the registration form's modal
                                           ' loop begins.
                                           Avvio.BeginInvoke(Sub() Clic(Avvio.CmdRegistra))
                                       ElseIf Passo = 1 AndAlso TypeOf Dialogo Is FrmCreaPenslic Then
                                           Passo = 2
                                           Dialogo.BeginInvoke(Sub() Clic(CType(Dialogo, FrmCreaPenslic).CmdChiudi))
                                       ElseIf Passo = 2 AndAlso Dialogo Is Avvio Then
                                           Passo = 3
                                           Avvio.DialogResult = DialogResult.Cancel
                                       End If
                                   End Sub
            Timer.Start()
            Try
                Avvio.ShowDialog()
            Finally
                Timer.Dispose()
            End Try
            ' Passo reaching 3 proves that all three steps were seen, in that order.
            Assert.Equal(3, Passo)
        End Using
    End Sub

    <Fact>
    Public Sub Job4_Information_box_shows_the_expiry_date_and_the_notice()
        ' The start screen is loaded before the information box, which is expected to show the
        ' same expiry date and notice.
        Using Avvio As New FrmAvvioPensione
            Avvio.Show()
            Avvio.Hide()
        End Using
        Using Informa As New FrmInforma
            Informa.Show()
            Assert.Equal("Data Scadenza: 01/03/2025", Informa.EtiDataScadenza.Text)
            Assert.Contains("calcola in modo solo approssimativo", Informa.TextBoxDescription.Text)
            Informa.Close()
        End Using
    End Sub

End Class
