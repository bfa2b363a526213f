Imports System.Reflection
Imports Xunit
Imports Pensioni_2024

''' <summary>
''' Jobs 33-41: the service and pay input forms of the "Tipo" menu and the bottom buttons, opened
''' from the main window on employees typed into FrmAnagrafe, with their dialogs answered.
''' </summary>
<Collection("Programma")>
Public Class ServiziTests
    Implements IDisposable

    Private ReadOnly Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
    Private ReadOnly Anagrafe As FrmAnagrafe = Pensioni_2024.My.MyProject.Forms.FrmAnagrafe
    Private Shared Livello As Integer = 0
    ''' <summary>The answer Rispondi gives to message boxes.</summary>
    Private Shared Risposta As DialogResult = DialogResult.No

    Public Sub New()
        Base.Show()
        Base.Activate()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Codice As String In {"TSTK001", "TSTK002"}
            Rispondi(Sub() VBLeggeArchivi.CancellaDipende(Codice))
        Next
        Rispondi(Sub() VBLeggeArchivi.CreaNuovoDipende())
        Base.Hide()
    End Sub

    <Fact>
    Public Sub Job33_A_period_in_ruolo_is_saved_with_its_salary_class_and_its_gradoni_listed()
        Inserisci("20/11/1970", "01/09/2001", 2, "TSTK001")
        Dim Risposte As New List(Of String)
        Dim Gradoni As New List(Of String)
        Rispondi(Sub() Base.MnuUtiliStipendio.PerformClick(),
                 Sub(F)
                     Dim Ruolo As FrmServiziRuolo = CType(F, FrmServiziRuolo)
                     Assert.Equal("Assistente amministrativo", Ruolo.DbcMansione.Text)
                     Risposte.AddRange(Rispondi(Sub() Clic(Ruolo.CmdSalva)))
                     ' Date, Enter to the role, then the salary class, as the form leads.
                     Digita(Ruolo.MtxtDataIniziale, "01/09/2001")
                     Ruolo.DbcMansione.Focus()
                     Ruolo.CmbAnnoClasseStipendio.Focus()
                     Ruolo.CmbAnnoClasseStipendio.SelectedIndex = 1
                     Risposte.AddRange(Rispondi(Sub() Clic(Ruolo.CmdSalva)))
                     Rispondi(Sub() Clic(Ruolo.CmdGradoni), Sub(G) Gradoni.AddRange(CType(G, FrmCalcolaDateGradoni).LstGradoni.Items.Cast(Of Object).Select(Function(V) CStr(V))))
                     ' A second period, its class picked straight after the date: the role stays the one preselected.
                     Risposte.AddRange(Rispondi(Sub() Clic(Ruolo.CmdNuovo)))
                     Digita(Ruolo.MtxtDataIniziale, "01/09/2007")
                     Ruolo.CmbAnnoClasseStipendio.Focus()
                     Ruolo.CmbAnnoClasseStipendio.SelectedIndex = 2
                     Risposte.AddRange(Rispondi(Sub() Clic(Ruolo.CmdSalva)))
                     Clic(Ruolo.CmdChiudi)
                 End Sub)
        Assert.Equal({"E' necessario fornire la data iniziale del periodo"}, Risposte)
        ' Class 3 of the 1995 table, step 0, 36 hours of the ATA role, from the employee's legal entry date (motivation 1).
        Assert.Equal("1|2|3|0|36", CStr(Leggi("SELECT CodiceMotivazione || '|' || CodiceMansione || '|' || AnnoClasseStipendio || '|' || PosizioneStipendio || '|' || OrarioSvolto FROM ServiziRuolo WHERE CodiceLavoratore = ?", "TSTK001")))
        Assert.Equal("2|3;2|9", CStr(Leggi("SELECT group_concat(CodiceMansione || '|' || AnnoClasseStipendio, ';') FROM (SELECT * FROM ServiziRuolo WHERE CodiceLavoratore = ? ORDER BY DataInizio)", "TSTK001")))
        ' The saved class stays shown after Salva, and the gradoni start from it: 1/9/2001 in class 3
        ' (3-8), then class 9 from 1/9/2007.
        Assert.Equal({"01/09/2001   3   3-8", "01/09/2007   9   9-14"}, Gradoni.Take(2))
    End Sub

    <Fact>
    Public Sub Job33_The_next_employee_opens_the_periods_clean_after_one_from_1985()
        Inserisci("10/05/1960", "01/09/1985", 8, "TSTK001")
        PeriodoInRuolo("01/09/1985")
        ' The class list holds the 1988 table's class 0, so closing leaves it in the row; a row with
        ' no class would stop the next employee's opening with errors.
        Assert.Equal(0, CInt(DsArcPensDip.ServiziRuolo.Select("CodiceLavoratore = 'TSTK001'")(0)("AnnoClasseStipendio")))
        Inserisci("20/11/1970", "01/09/2001", 2, "TSTK002")
        Dim Mansione As String = Nothing
        Assert.Empty(Rispondi(Sub() Base.MnuUtiliStipendio.PerformClick(),
                              Sub(F)
                                  Dim Ruolo As FrmServiziRuolo = CType(F, FrmServiziRuolo)
                                  Mansione = Ruolo.DbcMansione.Text
                                  Clic(Ruolo.CmdChiudi)
                              End Sub))
        Assert.Equal("Assistente amministrativo", Mansione)
    End Sub

    <Fact>
    Public Sub Job33_Roles_of_other_administrations_get_only_emolumenti()
        ' Each opening gets the message and the form closes, also after an earlier opening closed it.
        For Each Codice As Integer In {14, 30, 31, 32}
            Inserisci("20/11/1964", "10/09/2001", Codice, "TSTK002")
            Assert.Equal("Per questa mansione si devono fornire solo emolumenti", Rispondi(Sub() Base.MnuUtiliStipendio.PerformClick()).Last)
            Assert.True(Base.CmdEmolumenti.Enabled)
        Next
        Assert.Equal(0, Righe("ServiziRuolo", "TSTK002"))
    End Sub

    <Fact>
    Public Sub Job34_Service_time_typed_per_row_is_totalled_saved_and_reset()
        ' Hired 1/9/1995, leaving 31/8/2026: 31 years of ruolo.
        Inserisci("15/03/1962", "01/09/1995", 30, "TSTK001")
        Dim Totali As New List(Of String)
        Rispondi(Sub() Base.MnuUtiliPensione.PerformClick(),
                 Sub(F)
                     Dim Utili As FrmServiziUtiliPensione = CType(F, FrmServiziUtiliPensione)
                     Dim Totale As Func(Of String) = Function() Utili.EtiAnniTotPens.Text & "/" & Utili.EtiMesiTotPens.Text & " " & Utili.EtiAnniBuon.Text & "/" & Utili.EtiMesiBuon.Text
                     Totali.Add(Totale())
                     Digita(Utili.TxtAnni(9), "2")
                     Digita(Utili.TxtMesi(9), "6")
                     Clic(Utili.CmDAggiorna)
                     Totali.Add(Totale())
                     Clic(Utili.CmdSalva)
                     Totali.Add(CStr(Leggi("SELECT Anni || '/' || Mesi FROM DatiPeriodiPensione WHERE CodiceDato = 9 AND CodiceLavoratore = ?", "TSTK001")))
                     Dim Percentuale As String = Utili.EtiPercDataCess.Text
                     Clic(Utili.CmdAzzera)
                     Totali.Add(Totale() & " " & Utili.TxtAnni(9).Text)
                     Totali.Add(Percentuale & " " & Utili.EtiPercDataCess.Text)
                     ' A service end given past the pension date (9/2026) is refused on screen.
                     Utili.OpzDataCessazioneFornita.Focus()
                     Utili.OpzDataCessazioneFornita.PerformClick()
                     Utili.CmbAnnoCessazioneLavoro.Focus()
                     Utili.CmbAnnoCessazioneLavoro.SelectedIndex = Utili.CmbAnnoCessazioneLavoro.FindStringExact("2026")
                     Utili.CmbMeseCessazioneLavoro.Focus()
                     Totali.AddRange(Rispondi(Sub() Utili.CmbMeseCessazioneLavoro.SelectedIndex = 11))
                     Totali.Add("[" & Utili.EtiDataCessazioneFornita.Text & "]")
                     Utili.CmbMeseCessazioneLavoro.Focus()
                     Utili.CmbMeseCessazioneLavoro.SelectedIndex = 5
                     Totali.Add(Utili.EtiDataCessazioneFornita.Text)
                     Utili.OpzDataCessazioneCalcolata.Focus()
                     Utili.OpzDataCessazioneCalcolata.PerformClick()
                     Utili.CmdChiudi.PerformClick()
                 End Sub)
        ' Row 9 adds 2 years 6 months to pension and buonuscita and is saved; Azzera keeps only the
        ' ruolo, whose 31 years give 62% at cessation, and closing saves again. December 2026 as
        ' service end is refused, June is shown.
        Assert.Equal({"31/0 31/0", "33/6 33/6", "2/6", "31/0 31/0 ", "67,611 62,000", "La Data di termine servizio non può essere successiva alla data di pensione", "[]", "30/06/2026"}, Totali)
        Assert.Equal(15, Righe("DatiPeriodiPensione", "TSTK001"))
        Assert.Equal("0/0", CStr(Leggi("SELECT Anni || '/' || Mesi FROM DatiPeriodiPensione WHERE CodiceDato = 9 AND CodiceLavoratore = ?", "TSTK001")))
    End Sub

    <Fact>
    Public Sub Job34_35_Calcola_on_a_row_opens_its_preruolo_type_and_Inserisci_brings_the_total_back()
        Inserisci("15/03/1962", "01/09/1995", 30, "TSTK001")
        Dim Totali As New List(Of String)
        Dim Mostrati As String = Nothing
        Rispondi(Sub() Base.MnuUtiliPensione.PerformClick(),
                 Sub(F)
                     Dim Utili As FrmServiziUtiliPensione = CType(F, FrmServiziUtiliPensione)
                     Utili.TxtMesi(3).Focus()
                     Rispondi(Sub() Clic(Utili.CmdCalcola),
                              Sub(G)
                                  Dim Pre As FrmServiziPreruolo = CType(G, FrmServiziPreruolo)
                                  Totali.Add(Pre.EtiTipo.Text & " " & Pre.CmdInserisci.Enabled)
                                  Periodo(Pre, "01/09/1992", "15/06/1993", "SERR")
                                  Rispondi(Sub() Clic(Pre.CmdSalva))
                                  ' The next period keeps the type and role shown: only its dates are typed.
                                  Clic(Pre.CmdNuovo)
                                  Digita(Pre.MtxtDataIniziale, "01/09/1993")
                                  Digita(Pre.MtxtDataFinale, "30/06/1994")
                                  Mostrati = Pre.DbcTipoPreruolo.SelectedValue & "|" & Pre.DbcMansione.SelectedValue & "|" & Pre.MOrarioSvolto.Text
                                  Totali.AddRange(Rispondi(Sub() Clic(Pre.CmdSalva)))
                                  Clic(Pre.CmdInserisci)
                              End Sub)
                     Totali.Add(Utili.TxtAnni(3).Text & "/" & Utili.TxtMesi(3).Text & "/" & Utili.TxtGiorni(3).Text & " " & Utili.EtiAnniTotPens.Text & "/" & Utili.EtiMesiTotPens.Text)
                     Utili.CmdChiudi.PerformClick()
                 End Sub)
        ' Row 3 opens the SERR periods with Inserisci on; 1/9/1992-15/6/1993 and 1/9/1993-30/6/1994
        ' come back as 1 year 7 months 15 days, and the pension time grows from 31/0 to 32/7.
        Assert.Equal({"SERR True", "1/7/15 32/7"}, Totali)
        ' Both are stored with the type, role and hours shown.
        Assert.StartsWith("SERR|", Mostrati)
        Assert.Equal(Mostrati & " " & Mostrati, CStr(Leggi("SELECT group_concat(CodiceTipoPreruolo || '|' || CodiceMansione || '|' || OrarioSvolto, ' ') FROM ServiziPreruolo WHERE CodiceLavoratore = ?", "TSTK001")))
    End Sub

    <Fact>
    Public Sub Job35_Preruolo_periods_are_checked_saved_deleted_filtered_and_totalled_by_type()
        Inserisci("15/03/1962", "01/09/1995", 30, "TSTK001")
        Dim Risposte As New List(Of String)
        Dim Totali As New List(Of String)
        Rispondi(Sub() Base.MnuServiziPreruolo.PerformClick(),
                 Sub(F)
                     Dim Pre As FrmServiziPreruolo = CType(F, FrmServiziPreruolo)
                     Dim Eti As Func(Of String, String) = Function(Nome) Pre.Controls.Find(Nome, True)(0).Text
                     ' Reversed dates are refused.
                     Periodo(Pre, "01/09/1990", "30/06/1989", Nothing)
                     Risposte.AddRange(Rispondi(Sub() Clic(Pre.CmdSalva)))
                     Periodo(Pre, "01/09/1990", "30/06/1991", "EXSE")
                     Totali.Add(Pre.EtiAnniCorrenti.Text & "/" & Pre.EtiMesiCorrenti.Text & "/" & Pre.EtiGiorniCorrenti.Text)
                     Risposte.AddRange(Rispondi(Sub() Clic(Pre.CmdSalva)))
                     Clic(Pre.CmdNuovo)
                     Periodo(Pre, "01/09/1992", "15/06/1993", "SERR")
                     Risposte.AddRange(Rispondi(Sub() Clic(Pre.CmdSalva)))
                     ' A second period starting on the same day is refused by the archive's key.
                     Clic(Pre.CmdNuovo)
                     Periodo(Pre, "01/09/1992", "30/09/1992", Nothing)
                     Risposte.AddRange(Rispondi(Sub() Clic(Pre.CmdSalva)).Select(Function(T) T.Split(CChar(vbLf))(0).Trim))
                     Totali.Add(Eti("EtiAnni1") & "/" & Eti("EtiMesi1") & " " & Eti("EtiAnni2") & "/" & Eti("EtiMesi2") & "/" & Eti("EtiGiorni2") & " " & Eti("EtiAnni6") & "/" & Eti("EtiMesi6") & "/" & Eti("EtiGiorni6") & " " & Pre.EtiMesiConvenzionali.Text)
                     ' The first period picked by its row header, then deleted after the question.
                     Dim Griglia As DataGridView = CType(Pre.Controls.Find("GrdServiziPreruolo", True)(0), DataGridView)
                     Griglia.CurrentCell = Griglia.Rows(0).Cells(1)
                     GetType(DataGridView).GetMethod("OnRowHeaderMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Griglia, {New DataGridViewCellMouseEventArgs(-1, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
                     Risposta = DialogResult.Yes
                     Risposte.AddRange(Rispondi(Sub() Clic(Pre.CmdElimina)))
                     Risposta = DialogResult.No
                     Totali.Add(Eti("EtiMesi1") & " " & Eti("EtiMesi2"))
                     ' An EXSE period after it, then the filter "Singolo" on the type it shows: that period
                     ' alone and the new one it starts. Nuovo is off since the refused save: Annulla first.
                     Clic(Pre.CmdAnnulla)
                     Clic(Pre.CmdNuovo)
                     Periodo(Pre, "01/09/1993", "30/06/1994", "EXSE")
                     Risposte.AddRange(Rispondi(Sub() Clic(Pre.CmdSalva)))
                     Pre.OpzFiltroPreruoloSingolo.Focus()
                     Risposte.AddRange(Rispondi(Sub() Pre.OpzFiltroPreruoloSingolo.PerformClick()))
                     Totali.Add(Pre.DbcTipoFiltro.Text & ":" & String.Concat(Griglia.Rows.Cast(Of DataGridViewRow).Select(Function(R) " " & CStr(R.Cells(1).FormattedValue))))
                     ' "Tutti" again for the next opening.
                     Pre.OpzFiltroPreruoloTutti.Checked = True
                     Pre.CmdChiudi.PerformClick()
                 End Sub)
        Assert.Equal({"Impossibile memorizzare La data iniziale è successiva a quella finale", "Salva preruolo", "Elimino il record corrente. Continuo?"}, Risposte)
        ' 1/9/1990-30/6/1991 is 10 months (EXSE); 1/9/1992-15/6/1993 is 9 months 15 days (SERR);
        ' full hours of the role give no conventional months. Deleting the first leaves SERR's 9;
        ' filtered on EXSE, the grid lists 1/9/1993 and the new period.
        Assert.Equal({"0/10/0", "0/10 0/9/15 1/7/15 0", "0 9", "Non di ruolo in conto entrata Tesoro: 01/09/1993 "}, Totali)
        Assert.Equal(2, Righe("ServiziPreruolo", "TSTK001"))
        Assert.Equal("SERR|EXSE", CStr(Leggi("SELECT group_concat(CodiceTipoPreruolo, '|') FROM (SELECT CodiceTipoPreruolo FROM ServiziPreruolo WHERE CodiceLavoratore = ? ORDER BY DataInizio)", "TSTK001")))
    End Sub

    <Fact>
    Public Sub Job36_Monthly_pay_is_saved_deleted_and_a_month_entered_twice_is_refused()
        Inserisci("20/11/1964", "10/09/2001", 8, "TSTK002")
        Dim Tabella As DataTable = DsArcPensDip.CompensiMensiliTotali
        Dim Totali As New List(Of String)
        Dim Totale As Func(Of String) = Function() CStr(Leggi("SELECT IFNULL(group_concat(NumeroMese || ':' || Anno || ':' || Stipendio || ':' || CodiceMotivazione, ' '), '') FROM CompensiMensiliTotali WHERE CodiceLavoratore = ?", "TSTK002"))
        ' The form's only message box is the refusal of the month entered twice; the deletion's
        ' question is answered inside.
        Totali.AddRange(Rispondi(Sub() Base.MnuEmolumenti.PerformClick(),
                 Sub(F)
                     Dim Emolumenti As FrmEmolumenti = CType(F, FrmEmolumenti)
                     Dim Griglia As DataGridView = CType(F.Controls.Find("GrdCompensiMensili", True)(0), DataGridView)
                     Dim Scrivi As Action(Of String, String) = Sub(Colonna, Testo)
                                                                   Griglia.CurrentCell = Griglia.CurrentRow.Cells(Colonna)
                                                                   Griglia.BeginEdit(True)
                                                                   Griglia.EditingControl.Text = Testo
                                                                   Griglia.EndEdit()
                                                               End Sub
                     ' The month picked in the list of the combo's editor; moving to the next cell ends the edit.
                     Dim Mese As Action(Of String) = Sub(Nome)
                                                         Griglia.CurrentCell = Griglia.CurrentRow.Cells("NomeMese")
                                                         Griglia.BeginEdit(True)
                                                         Dim Elenco As ComboBox = CType(Griglia.EditingControl, ComboBox)
                                                         Elenco.SelectedIndex = Elenco.FindStringExact(Nome)
                                                     End Sub
                     ' February typed into the grid's new row, March after "Aggiungi nuovo".
                     Griglia.Focus()
                     Griglia.CurrentCell = Griglia.Rows(Griglia.NewRowIndex).Cells("Anno")
                     Scrivi("Anno", "2024")
                     Mese("Febbraio")
                     Scrivi("Stipendio", "2000")
                     Emolumenti.BindingNavigatorAddNewItem.PerformClick()
                     Scrivi("Anno", "2024")
                     Mese("Marzo")
                     Scrivi("Stipendio", "2100")
                     Clic(Emolumenti.CmdSalva)
                     Totali.Add(Totale())
                     ' February's month opened in the editor and left as it is stays February.
                     Griglia.CurrentCell = Griglia.Rows(0).Cells("NomeMese")
                     Griglia.BeginEdit(True)
                     ' February moved to April, after March: stored on its row and saved; the grid shows the
                     ' new order once the click is over.
                     Griglia.CurrentCell = Griglia.Rows(0).Cells("Stipendio")
                     Mese("Aprile")
                     Griglia.CurrentCell = Griglia.Rows(0).Cells("Stipendio")
                     Application.DoEvents()
                     Clic(Emolumenti.CmdSalva)
                     Totali.Add(Totale())
                     ' March made April too is refused by the table's key; Esc puts March back.
                     Griglia.CurrentCell = Griglia.Rows(0).Cells("Stipendio")
                     Mese("Aprile")
                     Griglia.CurrentCell = Griglia.Rows(0).Cells("Stipendio")
                     Application.DoEvents()
                     Griglia.CancelEdit()
                     Totali.Add(Griglia.Rows(0).Cells("NomeMese").Value & " " & Griglia.Rows(0).ErrorText)
                     ' March's year typed as 2025: stored on its row alone, which then comes after April.
                     Griglia.CurrentCell = Griglia.Rows(0).Cells("Anno")
                     Scrivi("Anno", "2025")
                     Griglia.CurrentCell = Griglia.Rows(0).Cells("Stipendio")
                     Application.DoEvents()
                     Clic(Emolumenti.CmdSalva)
                     Totali.Add(Totale())
                     ' March picked by its row, then deleted after the question.
                     Griglia.Focus()
                     Griglia.CurrentCell = Griglia.Rows(1).Cells("Stipendio")
                     Griglia.Rows(1).Selected = True
                     Risposta = DialogResult.Yes
                     Totali.AddRange(Rispondi(Sub() Clic(Emolumenti.CmdElimina)))
                     Totali.Add(Totale())
                     Risposta = DialogResult.No
                 End Sub))
        ' A month already there is refused by the table's key.
        Dim Doppio As Exception = Record.Exception(Sub() Tabella.Rows.Add(Mese2024(Tabella, 4)))
        Assert.IsType(Of ConstraintException)(Doppio)
        Assert.Equal({"2:2024:2000:100 3:2024:2100:100", "3:2024:2100:100 4:2024:2000:100", "3 Errore: ", "4:2024:2000:100 3:2025:2100:100", "Elimino il record corrente. Impossibile annullare.   Continuo?", "4:2024:2000:100", "Errore nell'inserimento nel dataset 02"}, Totali)
    End Sub

    <Fact>
    Public Sub Job37_Redemption_after_1997_costs_a_third_of_the_yearly_pay_per_year()
        Inserisci("15/03/1962", "01/09/1995", 30, "TSTK001")
        Dim Etichette As New List(Of String)
        Rispondi(Sub() Base.MnuImportoRiscattoContributivo.PerformClick(),
                 Sub(F)
                     Dim Tipo As FrmTipoRiscatto = CType(F, FrmTipoRiscatto)
                     Tipo.CkDomandaDopo97.Checked = True
                     Tipo.CKDomanda97StudioDopo96.Checked = True
                     Rispondi(Sub() Tipo.CmdSegli.PerformClick(),
                              Sub(G)
                                  Dim Calcolo As FrmCalcoloRiscattoDal97 = CType(G, FrmCalcoloRiscattoDal97)
                                  Calcolo.CmdDatiProva.PerformClick()
                                  Etichette.AddRange({Calcolo.EtiStipTotaleLordoDataDomanda.Text, Calcolo.EtiQuotaPensioneCorrispondente.Text, Calcolo.EtiTotaleContributiRiscatto.Text, Calcolo.EtiImportoRata.Text})
                                  Calcolo.CmdChiudi.PerformClick()
                              End Sub)
                     Tipo.CmdChiudi.PerformClick()
                 End Sub)
        ' 30.000 a year plus a thirteenth month (2.500) = 32.500; 33% = 10.725; 5 years = 53.625
        ' in 120 instalments of 446,875.
        Assert.Equal({"32.500,00", "10.725,00", "53.625,00", "446,88"}, Etichette)

        ' A request of 1982-1997: the sample 15.807.192 lire read as Single, kept to 7 digits in the
        ' Decimal field = 15.807.190; a thirteenth 1.317.265,83, total 17.124.455,83; 4 years at 2%
        ' each = 8% of it = 1.369.956,47.
        Etichette.Clear()
        Rispondi(Sub() Base.MnuImportoRiscattoContributivo.PerformClick(),
                 Sub(F)
                     Dim Tipo As FrmTipoRiscatto = CType(F, FrmTipoRiscatto)
                     Tipo.CkDomanda82_97.Checked = True
                     Rispondi(Sub() Tipo.CmdSegli.PerformClick(),
                              Sub(G)
                                  Dim Calcolo As FrmCalcoloRiscatto8297 = CType(G, FrmCalcoloRiscatto8297)
                                  Calcolo.CmdDatiProva.PerformClick()
                                  Etichette.AddRange({Calcolo.EtiStipLordoDataDomanda.Text, Calcolo.EtiImportoTredicesima.Text, Calcolo.EtiStipTotaleLordoDataDomanda.Text, Calcolo.EtiAliquotaPensione.Text, Calcolo.EtiQuotaPensioneCorrispondente.Text})
                                  Calcolo.CmdChiudi.PerformClick()
                              End Sub)
                 End Sub)
        Assert.Equal({"15.807.190", "1.317.266", "17.124.456", "8,0000", "1.369.956"}, Etichette)
    End Sub

    <Fact>
    Public Sub Job37_38_A_salary_typed_key_by_key_reaches_the_calculation()
        Inserisci("10/05/1960", "01/09/1985", 14, "TSTK001")
        Dim Etichette As New List(Of String)
        Dim Risposte As New List(Of String)
        Rispondi(Sub() Base.MnuImportoRiscattoContributivo.PerformClick(),
                 Sub(F)
                     Dim Tipo As FrmTipoRiscatto = CType(F, FrmTipoRiscatto)
                     Tipo.CkDomandaDopo97.Checked = True
                     Risposte.AddRange(Rispondi(Sub() Tipo.CmdSegli.PerformClick(),
                              Sub(G)
                                  Dim Calcolo As FrmCalcoloRiscattoDal97 = CType(G, FrmCalcoloRiscattoDal97)
                                  Digita(Calcolo.MtxtDataPresentazioneDomanda, "01/03/2024")
                                  Tasti(Calcolo.MTxtStipLordoDataDomanda, "3000000")
                                  Digita(Calcolo.TxtAnniRiscattoRichiesti, "2")
                                  Digita(Calcolo.TxtMesiRiscattoRichiesti, "6")
                                  Etichette.AddRange({Calcolo.EtiStipLordoDataDomanda.Text, Calcolo.EtiTotaleContributiRiscatto.Text})
                                  Calcolo.CmdChiudi.PerformClick()
                              End Sub))
                     Tipo.CmdChiudi.PerformClick()
                 End Sub)
        Risposte.AddRange(Rispondi(Sub() Base.CmdRicongiunzione.PerformClick(),
                 Sub(F)
                     Dim Ric As FrmRicongiunzione = CType(F, FrmRicongiunzione)
                     Digita(Ric.MtxtDataPresentazioneDomanda, "05/01/1999")
                     Tasti(Ric.MTxtStipLordoDataDomanda, "25000000")
                     Digita(Ric.TxtAnniRiscattoRichiesti, "5")
                     Digita(Ric.TxtMesiRiscattoRichiesti, "3")
                     Digita(Ric.TxtNumeroRate, "120")
                     Etichette.AddRange({Ric.EtiStipLordoDataDomanda.Text, Ric.EtiImportoRata.Text})
                     Tasti(Ric.MTxtContributiVersati, "40000000")
                     Etichette.AddRange({Ric.EtiTotaleContributiRiscattoArrotondato.Text, Ric.EtiImportoRata.Text})
                     Ric.CmdChiudi.PerformClick()
                 End Sub))
        ' 3.000.000 and a thirteenth = 3.250.000; 33% for 2 years 6 months = 2.681.250. Rejoining at
        ' 38 years 7 months (39, reserve 10,05): 10,5% of 27.083.333 × 10,05 = 28.579.688 in 120
        ' instalments of 238.164; contributions paid beyond that leave nothing owed, no instalment.
        Assert.Empty(Risposte)
        Assert.Equal({"3.000.000,00", "2.681.250,00", "25.000.000", "238.164", "", "0"}, Etichette)
    End Sub

    <Fact>
    Public Sub Job38_Rejoining_fills_its_summary_from_the_sample_data()
        Inserisci("15/03/1962", "01/09/1995", 8, "TSTK001")
        ' A period in ruolo first: closing its form builds the career the rejoining form opens on.
        PeriodoInRuolo("01/09/1995")
        Dim Etichette As New List(Of String)
        Dim Risposte As List(Of String) = Rispondi(Sub() Base.CmdRicongiunzione.PerformClick(),
                 Sub(F)
                     Dim Ric As FrmRicongiunzione = CType(F, FrmRicongiunzione)
                     Ric.CmdDatiProva.PerformClick()
                     Etichette.AddRange({Ric.EtiDataPresentazioneDomanda.Text, Ric.EtiAnniTotaliPosseduti.Text, Ric.EtiMesiTotaliPosseduti.Text, Ric.EtiStipLordoDataDomanda.Text, Ric.EtiImportoRata.Text})
                     Ric.CmdChiudi.PerformClick()
                 End Sub)
        Assert.Empty(Risposte)
        Assert.Equal({"01/09/1999", "18,00", "7,00"}, Etichette.Take(3))
        Assert.NotEqual("", Etichette(4))
    End Sub

    <Fact>
    Public Sub Job39_41_Pension_type_is_chosen_bonus_form_closes_and_APE_checks_the_birth_date()
        Inserisci("15/03/1962", "01/09/1995", 30, Nothing)
        Rispondi(Sub() Base.MnuTipoPensione.PerformClick(),
                 Sub(F)
                     Dim Tipo As FrmTipoPensione = CType(F, FrmTipoPensione)
                     Assert.Equal("Vec", CStr(Tipo.LstTipoPensione.SelectedValue))
                     Tipo.LstTipoPensione.SelectedValue = "Ant"
                     Tipo.CmdScegli.PerformClick()
                 End Sub)
        Assert.Equal("Ant", DatiAnagrafe.CodiceTipoPensione)
        Assert.Equal("Ant", CStr(Anagrafe.CmbTipoPensione.SelectedValue))
        Rispondi(Sub() Base.MnuSupervalutazioni.PerformClick(), Sub(F) CType(F, FrmSupervalutazioni).CmdChiudi.PerformClick())
        ' APE: a valid birth date does nothing, one before 1940 is reported.
        Assert.Empty(Rispondi(Sub() Base.CmdAPE.PerformClick()))
        Inserisci("20/11/1930", "10/09/1960", 30, Nothing)
        Assert.Equal({"La Data di Nascita  sembra errata"}, Rispondi(Sub() Base.CmdAPE.PerformClick()))
    End Sub

#Region "Dialoghi e immissione"

    ''' <summary>
    ''' Runs Azione; each modal window it opens is handed to the next of Dentro and then closed,
    ''' message boxes are answered with Risposta (No), and their texts are returned. Only the
    ''' innermost call answers, and windows already open when it started are left alone.
    ''' </summary>
    Private Shared Function Rispondi(Azione As Action, ParamArray Dentro() As Action(Of Form)) As List(Of String)
        Livello += 1
        Dim Mio As Integer = Livello
        Dim Testi As New List(Of String)
        Dim Visti As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form).Where(Function(F) F.Modal))
        Dim Finestre As Integer = 0
        Dim Errore As Exception = Nothing
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick, Sub()
                                      If Mio <> Livello Then Return
                                      Dim D As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.Modal AndAlso F.Visible)
                                      If D Is Nothing OrElse Visti.Contains(D) Then Return
                                      Visti.Add(D)
                                      Dim Campo As FieldInfo = D.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                      If Campo IsNot Nothing Then
                                          Testi.Add(CStr(Campo.GetValue(D)).Trim)
                                          D.BeginInvoke(Sub() D.DialogResult = Risposta)
                                      Else
                                          Finestre += 1
                                          Dim Azione1 As Action(Of Form) = If(Finestre <= Dentro.Length, Dentro(Finestre - 1), Nothing)
                                          D.BeginInvoke(Sub()
                                                            Try
                                                                If Azione1 IsNot Nothing Then Azione1(D)
                                                            Catch ex As Exception
                                                                Errore = ex
                                                            Finally
                                                                If Not D.IsDisposed Then D.Close()
                                                                ' A window with a field it can't read back refuses to close: hidden, its dialog ends
                                                                ' and so does a failing test.
                                                                If D.Visible Then D.Hide()
                                                            End Try
                                                        End Sub)
                                      End If
                                  End Sub
        Orologio.Start()
        Try
            Azione()
        Finally
            Orologio.Dispose()
            Livello -= 1
        End Try
        If Errore IsNot Nothing Then Throw New Exception("Dentro una finestra", Errore)
        Assert.True(Finestre >= Dentro.Length, "Finestre aperte: " & Finestre)
        Return Testi
    End Function

    ''' <summary>
    ''' A period in ruolo from Inizio, saved with the role and class the form offers; closing the
    ''' form rebuilds the career.
    ''' </summary>
    Private Sub PeriodoInRuolo(Inizio As String)
        Rispondi(Sub() Base.MnuUtiliStipendio.PerformClick(),
                 Sub(F)
                     Dim Ruolo As FrmServiziRuolo = CType(F, FrmServiziRuolo)
                     Digita(Ruolo.MtxtDataIniziale, Inizio)
                     Ruolo.DbcMansione.Focus()
                     Ruolo.CmbAnnoClasseStipendio.Focus()
                     Clic(Ruolo.CmdSalva)
                     Clic(Ruolo.CmdChiudi)
                 End Sub)
    End Sub

    ''' <summary>
    ''' A pre-service period typed field by field (the type only when given).
    ''' </summary>
    Private Shared Sub Periodo(Pre As FrmServiziPreruolo, Inizio As String, Fine As String, Tipo As String)
        Digita(Pre.MtxtDataIniziale, Inizio)
        Digita(Pre.MtxtDataFinale, Fine)
        Pre.DbcTipoPreruolo.Focus()
        If Tipo IsNot Nothing Then Pre.DbcTipoPreruolo.SelectedValue = Tipo
        Pre.DbcMansione.Focus()
        Pre.MOrarioSvolto.Focus()
    End Sub

    Private Shared Function Mese2024(Tabella As DataTable, Mese As Integer) As DataRow
        Dim Riga As DataRow = Tabella.NewRow
        Riga("CodiceLavoratore") = "TSTK002" : Riga("Anno") = 2024 : Riga("NumeroMese") = Mese : Riga("CodiceValuta") = "EU"
        Riga("Stipendio") = 2000 : Riga("IIS") = 0 : Riga("AltriCompensi01") = 0 : Riga("AltriCompensi02") = 0 : Riga("CompensiAccessori") = 100 : Riga("CodiceMotivazione") = 100
        Return Riga
    End Function

    ''' <summary>
    ''' "File" → "Nuovo", then the data typed into FrmAnagrafe (pension 9/2026), the role picked from
    ''' its list; saved under Codice when one is given.
    ''' </summary>
    Private Sub Inserisci(Nascita As String, Immissione As String, Mansione As Integer, Codice As String)
        Rispondi(Sub()
                     Base.mnuNuovo.PerformClick()
                     Digita(Anagrafe.TxtCognome, "Prova")
                     Digita(Anagrafe.TxtNome, "Anna")
                     Tasti(Anagrafe.TxtSesso, "F"c)
                     Digita(Anagrafe.MtxtDataNascita, Nascita)
                     Digita(Anagrafe.MtxtDataImmissioneGiuridica, Immissione)
                     Digita(Anagrafe.MtxtDataImmissioneEconomica, Immissione)
                     Digita(Anagrafe.CmbAnnoPensione, "2026")
                     Anagrafe.CmbMesePensione.Focus()
                     Anagrafe.CmbMesePensione.SelectedIndex = 8
                     Anagrafe.CmbTipoPensione.Focus()
                     Anagrafe.CmbTipoPensione.SelectedValue = "Vec"
                     Anagrafe.CmbMansione.Focus()
                     Anagrafe.CmbMansione.SelectedIndex = Anagrafe.CmbMansione.FindStringExact(CStr(DsArcPensDip.TabMansione.Select("CodiceMansione = " & Mansione)(0)("NomeMansione")))
                     Anagrafe.TxtCognome.Focus()
                 End Sub)
        Assert.Equal(Mansione, DatiAnagrafe.CodiceMansione(True))
        If Codice IsNot Nothing Then Assert.True(VBLeggeArchivi.SalvaDipende(Codice, "", 0))
    End Sub

    ''' <summary>
    ''' Reads from ArcPensDip through the program's connection.
    ''' </summary>
    Private Shared Function Leggi(Sql As String, Codice As String) As Object
        Dim Cn As IDbConnection = VbAvvioPensione.CnPensDip
        Cn.Open()
        Try
            Using Comando As IDbCommand = Cn.CreateCommand
                Comando.CommandText = Sql
                Dim Parametro As IDbDataParameter = Comando.CreateParameter
                Parametro.Value = Codice
                Comando.Parameters.Add(Parametro)
                Return Comando.ExecuteScalar
            End Using
        Finally
            Cn.Close()
        End Try
    End Function

    Private Shared Function Righe(Tabella As String, Codice As String) As Integer
        Return CInt(Leggi("SELECT COUNT(*) FROM " & Tabella & " WHERE CodiceLavoratore = ?", Codice))
    End Function

#End Region

End Class
