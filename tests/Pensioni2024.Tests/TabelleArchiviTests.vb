Imports System.Reflection
Imports Xunit
Imports Pensioni_2024

''' <summary>
''' Jobs 64-73: the archive tables of the "Archivi" menu (job titles, salary tables, pension
''' requirements, survivor pensions, contributory coefficients, degree redemption, maximum
''' pensionable amounts, IRPEF, ISTAT and GDP indices), their saves to Stipendi.mdb and Irpef.mdb
''' and the rules those rest on.
''' </summary>
<Collection("Programma")>
Public Class TabelleArchiviTests

    ''' <summary>
    ''' Runs Azione and answers every message box it opens with Risposta; returns their texts.
    ''' </summary>
    Private Shared Function Rispondendo(Risposta As DialogResult, Azione As Action) As List(Of String)
        Dim Testi As New List(Of String)
        ' A Windows Forms timer ticks through the UI message loop, and a modal box runs a loop of
        ' its own, so Tick still runs every 100 ms while Azione is blocked inside the box's Show
        ' call.
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick, Sub()
                                      ' The open forms are copied to a list before any is closed,
                                      ' because closing a form takes it out of
                                      ' Application.OpenForms and would break an enumeration over
                                      ' that collection.
                                      For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          ' Only forms whose type name contains "MessageBox" are
                                          ' answered; any other dialog Azione opens stays open and
                                          ' keeps Azione waiting.
                                          If Finestra.GetType.Name.Contains("MessageBox") Then
                                              Dim Campo As FieldInfo = Finestra.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                              Testi.Add(CStr(Campo.GetValue(Finestra)))
                                              ' Setting DialogResult before Close makes the
                                              ' pending Show call return Risposta, so the code
                                              ' behind the box takes its OK or Cancel branch;
                                              ' Job68 uses Cancel to keep a row and OK to delete
                                              ' it.
                                              Finestra.DialogResult = Risposta
                                              Finestra.Close()
                                          End If
                                      Next
                                  End Sub
        Orologio.Start()
        Try
            Azione()
        Finally
            ' Disposing the timer in Finally stops it even when Azione throws, so it can't go on
            ' answering the message boxes of a later test.
            Orologio.Dispose()
        End Try
        ' Texts come back in the order the boxes appeared; an empty list means Azione showed no
        ' box at all, which the save tests assert as their sign that the save went through.
        Return Testi
    End Function

    ''' <summary>
    ''' Clicks a menu item or button that opens a dialog, lets Guarda look at the dialog once it
    ''' is shown, then closes it.
    ''' </summary>
    Private Shared Sub ApreDialogo(Comando As Action, Guarda As Action(Of Form))
        ' Guarda runs inside the Tick handler, where an exception would surface in the message
        ' loop rather than in the test; it is kept here and thrown again once the dialog is closed
        ' and Comando has returned.
        Dim Errore As Exception = Nothing
        Dim Aperto As Form = Nothing
        ' Forms already open are left out, so when ApreDialogo is nested (the Modifica dialog
        ' opened from inside the salary archive dialog in Job65) the outer modal form is not taken
        ' for the new one.
        Dim Prima As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Dim Orologio As New Timer With {.Interval = 200}
        AddHandler Orologio.Tick, Sub()
                                      Aperto = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not Prima.Contains(f))
                                      If Aperto Is Nothing Then Return
                                      ' The timer stops before Guarda runs, because Guarda may
                                      ' pump messages itself, through Rispondendo or a nested
                                      ' ApreDialogo, and a further Tick would then call Guarda a
                                      ' second time on the same dialog.
                                      Orologio.Stop()
                                      Try
                                          Guarda(Aperto)
                                      Catch ex As Exception
                                          Errore = ex
                                      End Try
                                      ' Closing the dialog ends its ShowDialog, which lets Comando
                                      ' return; it is closed even when Guarda failed.
                                      Aperto.Close()
                                  End Sub
        Orologio.Start()
        Try
            Comando()
        Finally
            Orologio.Dispose()
            ' A form shown with ShowDialog is only hidden by Close, not disposed, so it is
            ' disposed here once Comando is back.
            If Aperto IsNot Nothing Then Aperto.Dispose()
        End Try
        ' Aperto stays Nothing when Comando returned without any new modal form appearing, and the
        ' test fails here.
        Assert.NotNull(Aperto)
        ' Guarda's exception is kept as the inner exception, so the failing assertion and its
        ' stack still show.
        If Errore IsNot Nothing Then Throw New Exception("Nel dialogo: " & Errore.Message, Errore)
    End Sub

    Private Shared Sub DalMenu(Voce As ToolStripMenuItem, Guarda As Action(Of Form))
        Dim Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
        ' Base is shown only while the dialog is open and hidden in Finally, so the next test
        ' finds it hidden even after a failed assertion.
        Base.Show()
        Try
            ApreDialogo(Sub() Voce.PerformClick(), Guarda)
        Finally
            Base.Hide()
        End Try
    End Sub

    ''' <summary>
    ''' What the database holds now, read through the program's OleDb stand-in (its type is named
    ''' through the program, as System.Data holds one of the same name).
    ''' </summary>
    Private Shared Function Archivio(Connessione As Object, Sql As String) As DataTable
        Dim Tabella As New DataTable
        Dim Tipo As Type = GetType(VbAvvioPensione).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter")
        ' Activator calls the constructor that takes a select text and a connection; Fill, reached
        ' through DbDataAdapter, builds the columns from the query and reads the rows from the
        ' file, not from the DataSet in memory, so the tests see what a save wrote.
        DirectCast(Activator.CreateInstance(Tipo, Sql, Connessione), Common.DbDataAdapter).Fill(Tabella)
        Return Tabella
    End Function

    Private Shared Sub Attende()
        ' Ten rounds of DoEvents with 20 ms pauses, about 200 ms in all, let the messages a tab or
        ' list change has posted be handled before the test reads a grid or a date list.
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    Private Shared Function Testo(Griglia As DataGridView, Riga As Integer, Colonna As String) As String
        ' The cell is picked by column name and compared as text, so a numeric cell reads as "30".
        Return CStr(Griglia.Rows(Riga).Cells(Colonna).Value)
    End Function

    <Fact>
    Public Sub Job64_Job_titles_table_lists_the_TabMansione_rows()
        DalMenu(Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuTabellaMansioni,
                Sub(Finestra)
                    Dim Griglia As DataGridView = DirectCast(Finestra, FrmTabellaMansioni).GrdCodiciMansioni
                    Assert.Equal(29, Griglia.Rows.Count)
                    Assert.Equal("Collaboratore scolastico", Testo(Griglia, 0, "NomeMotivazione"))
                    Assert.Equal("30", Testo(Griglia, 0, "LivelloStipendio"))
                    Assert.Equal("36", Testo(Griglia, 0, "OreMansione"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job65_Salary_tables_show_one_row_per_class_in_lire_or_euro()
        DalMenu(Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuTabelleStipendi,
                Sub(Finestra)
                    Dim Frm As FrmArchiviStipendi = DirectCast(Finestra, FrmArchiviStipendi)
                    Assert.Equal("Stipendi", Frm.DbcTabelle.Text)
                    Assert.Equal(10, Frm.DbcDate.Items.Count)
                    Assert.Equal("LIRE", Frm.EtiTipoImporto.Text)
                    ' 1985, class 0: 16800 euro of 2024 x 0.22 x 1936.27 = 7156454 lire, to the thousand.
                    Dim Importi As DataTable = DirectCast(Frm.GrdImporti.DataSource, DataTable)
                    ' Each level is a column named by its number and each class (Anno) is a row,
                    ' so Classe0("20") is level 20 of class 0.
                    Assert.Equal(7, Importi.Rows.Count)
                    Dim Classe0 As DataRow = Importi.Rows.Cast(Of DataRow).Single(Function(r) CInt(r("Anno")) = 0)
                    Assert.Equal(7156000D, CDec(Classe0("20")))
                    Assert.Equal(19169000D, CDec(Classe0("100")))
                    ' The 1996 table picked in the date list: again one row for each of its 7 classes.
                    Frm.DbcDate.Focus()
                    ' The pick refills the same DataTable the test holds in Importi, which is why
                    ' Importi is read again without fetching DataSource anew.
                    Frm.DbcDate.SelectedIndex = 2
                    Assert.Equal(7, Importi.Rows.Count)
                    Assert.Equal(57089000D, CDec(Importi.Rows.Cast(Of DataRow).Single(Function(r) CInt(r("Anno")) = 35)("100")))
                    ' "Importi in Euro" turns the lire of tables before 2002 into euro.
                    Frm.CkFlagEuro.Checked = True
                    Classe0 = Importi.Rows.Cast(Of DataRow).Single(Function(r) CInt(r("Anno")) = 0)
                    ' 7156000 / 1936.27 ≈ 3695.77, so the euro figure comes from the lire amount
                    ' already rounded to the thousand, not from 7156454.
                    Assert.Equal(3695.77D, Math.Round(CDec(Classe0("20")), 2))
                    ' A last class with a single grade gets its own row too.
                    Dim Stipendi As DataTable = VbAvvioPensione.DsStipendi.Tables("Stipendi")
                    Dim Sola As DataRow = Stipendi.NewRow
                    Sola("DataInizio") = #1/1/1985# : Sola("Anno") = 40 : Sola("Livello") = 100 : Sola("Importo") = 1936270
                    Stipendi.Rows.Add(Sola)
                    Try
                        ' Index 2 and then 0 make the date list change twice, so the 1985 table is
                        ' read again with the added row; setting the index it already has would
                        ' raise no change event.
                        Frm.DbcDate.SelectedIndex = 2
                        Frm.DbcDate.SelectedIndex = 0
                        ' With euro still on, 1936270 / 1936.27 = 1000, the value found for class
                        ' 40, and the added class gives eight rows instead of seven.
                        Assert.Equal(8, Importi.Rows.Count)
                        Assert.Equal(1000D, Math.Round(CDec(Importi.Rows.Cast(Of DataRow).Single(Function(r) CInt(r("Anno")) = 40)("100"))))
                    Finally
                        ' The added row never reaches Stipendi.mdb; removing it puts the in-memory
                        ' table back for later tests.
                        Stipendi.Rows.Remove(Sola)
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub Job65_Salary_tables_refuse_a_table_name_that_is_not_a_plain_word()
        Using Frm As New FrmArchiviStipendi
            Frm.Show()
            Dim Date1985 As Integer = Frm.DbcDate.Items.Count
            ' An empty name and a name carrying a second statement are both refused with False,
            ' and the date list keeps the count it had for the table loaded when the form opened.
            Assert.False(Frm.AggiornaDate(""))
            Assert.False(Frm.AggiornaDate("Stipendi; DELETE FROM Stipendi"))
            Assert.Equal(Date1985, Frm.DbcDate.Items.Count)
            ' Contingenza has five start dates, the first in 1985.
            Assert.True(Frm.AggiornaDate("Contingenza"))
            Assert.Equal(5, Frm.DbcDate.Items.Count)
            ' After a name it accepts, the list holds that table's start dates with the first one
            ' selected.
            Assert.Equal(#1/1/1985#, CDate(Frm.DbcDate.SelectedValue))
        End Using
    End Sub

    <Fact>
    Public Sub Job65_Modifica_saves_an_edited_amount_and_deletes_the_chosen_row_in_Stipendi()
        Dim Stipendi As DataTable = VbAvvioPensione.DsStipendi.Tables("Stipendi")
        Dim Cambiata() As Object = Nothing
        Dim Tolta() As Object = Nothing
        ' Rows are matched on DataInizio, Anno and Livello, taken from the first three places of a
        ' copied ItemArray, so the key survives after the row itself is edited or deleted.
        Dim Riga As Func(Of DataTable, Object(), DataRow) = Function(Tabella, Chiave) Tabella.Rows.Cast(Of DataRow).SingleOrDefault(Function(r) CDate(r("DataInizio")) = CDate(Chiave(0)) AndAlso CInt(r("Anno")) = CInt(Chiave(1)) AndAlso CInt(r("Livello")) = CInt(Chiave(2)))
        Try
            DalMenu(Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuTabelleStipendi,
                    Sub(Finestra)
                        ApreDialogo(Sub() DirectCast(Finestra, FrmArchiviStipendi).CmdModifica.PerformClick(),
                                    Sub(Modifica)
                                        Dim Frm As FrmModificaStipendi = DirectCast(Modifica, FrmModificaStipendi)
                                        Dim Griglia As DataGridView = Frm.GrdVariaImporti
                                        Dim Vista As DataView = DirectCast(Griglia.DataSource, DataView)
                                        ' 15 levels x 7 classes on 1/1/1985, lowest level first.
                                        Assert.Equal(105, Vista.Count)
                                        ' The grid shows one row more than the view's 105 (15 x
                                        ' 7).
                                        Assert.Equal(105, Griglia.Rows.Count - 1)
                                        Assert.Equal(20, CInt(Vista(0)("Livello")))
                                        ' The first amount typed over and saved, read back from Stipendi.mdb.
                                        Cambiata = Vista(0).Row.ItemArray
                                        Griglia.Focus()
                                        Griglia.CurrentCell = Griglia.Rows(0).Cells("Importo")
                                        ' The amount is typed into the cell's editing control, as
                                        ' a user would; the read-back after Salva shows the
                                        ' pending edit reaches the table and the file.
                                        Griglia.BeginEdit(True)
                                        Griglia.EditingControl.Text = "7200000"
                                        Assert.Empty(Rispondendo(DialogResult.OK, Sub() Clic(Frm.CmdSalva)))
                                        Assert.Equal(7200000D, CDec(Riga(Archivio(VbAvvioPensione.CnStipendi, "SELECT * FROM Stipendi"), Cambiata)("Importo")))
                                        ' A row picked further down deleted and saved: that row goes, the first stays.
                                        Tolta = Vista(10).Row.ItemArray
                                        Griglia.CurrentCell = Griglia.Rows(10).Cells("Importo")
                                        ' Elimina takes the current row, set just before to row
                                        ' 10, and the view loses it at once, before any save.
                                        Clic(Frm.CmdElimina)
                                        Assert.Equal(104, Vista.Count)
                                        Assert.Empty(Rispondendo(DialogResult.OK, Sub() Clic(Frm.CmdSalva)))
                                        Dim Salvate As DataTable = Archivio(VbAvvioPensione.CnStipendi, "SELECT * FROM Stipendi")
                                        ' The file held 1050 rows before the deletion, as the
                                        ' count after the restore confirms, so one deleted row
                                        ' leaves 1049.
                                        Assert.Equal(1049, Salvate.Rows.Count)
                                        Assert.Null(Riga(Salvate, Tolta))
                                        Assert.Equal(7200000D, CDec(Riga(Salvate, Cambiata)("Importo")))
                                    End Sub)
                    End Sub)
        Finally
            ' Stipendi as it was, in memory and in Stipendi.mdb, saved through the form.
            Stipendi.RejectChanges()
            ' The deleted row is added again from its copied values, and only if it is not already
            ' in the table.
            If Tolta IsNot Nothing AndAlso Riga(Stipendi, Tolta) Is Nothing Then Stipendi.Rows.Add(Tolta)
            If Cambiata IsNot Nothing Then Riga(Stipendi, Cambiata)("Importo") = Cambiata(Stipendi.Columns("Importo").Ordinal)
            ' A new Modifica form writes the in-memory table back to Stipendi.mdb; its messages
            ' are answered and not checked.
            Using Frm As New FrmModificaStipendi
                Frm.Show()
                Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick())
            End Using
        End Try
        Dim Rimesse As DataTable = Archivio(VbAvvioPensione.CnStipendi, "SELECT * FROM Stipendi")
        Assert.Equal(1050, Rimesse.Rows.Count)
        Assert.Equal(CDec(Cambiata(Stipendi.Columns("Importo").Ordinal)), CDec(Riga(Rimesse, Cambiata)("Importo")))
    End Sub

    <Fact>
    Public Sub Job66_Pension_requirement_tables_show_each_year_to_2040()
        DalMenu(Pensioni_2024.My.MyProject.Forms.MdiFrmBase.mnuTabellePensioneAnticipataEAnzianita,
                Sub(Finestra)
                    Dim Frm As FrmTabelleDatePensione = DirectCast(Finestra, FrmTabelleDatePensione)
                    Assert.Equal(30, Frm.GrdPensioneVecchiaia.Rows.Count)
                    Assert.Equal(30, Frm.GrdPensioneAnticipata.Rows.Count)
                    ' 2019: old age at 67 years (804 months); 2011: early retirement after 40 years.
                    Dim Riga2019 As DataGridViewRow = Frm.GrdPensioneVecchiaia.Rows(8)
                    Assert.Equal("2019", CStr(Riga2019.Cells(0).Value))
                    Assert.Equal("67", CStr(Riga2019.Cells(1).Value))
                    Assert.Equal("804", CStr(Riga2019.Cells(5).Value))
                    ' 480 months are 40 x 12, the early-retirement requirement in the first row,
                    ' 2011.
                    Assert.Equal("480", Testo(Frm.GrdPensioneAnticipata, 0, "MesiUomoTotale"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job67_Survivor_pension_Salva_writes_the_tab_table_to_Irpef()
        Try
            Using Frm As New FrmTabelleReversibilità
                Frm.Show()
                Dim Misura As DataTable = DirectCast(Frm.GrdMisuraPensioneSuperstiti.DataSource, DataTable)
                Assert.Equal(10, Misura.Rows.Count)
                ' Rows.Find(1) looks up the primary key, the Codice 1 that the final query reads.
                Misura.Rows.Find(1)("Percentuale") = 65
                ' Tab 0, the one holding this grid, is selected before the click, so its table is
                ' the one Salva writes.
                Frm.TabControl1.SelectedIndex = 0
                Assert.Empty(Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick()))
            End Using
            ' Read back as the next opening reads it.
            Using Frm As New FrmTabelleReversibilità
                Frm.Show()
                Dim Misura As DataTable = DirectCast(Frm.GrdMisuraPensioneSuperstiti.DataSource, DataTable)
                Assert.Equal(65.0, CDbl(Misura.Rows.Find(1)("Percentuale")))
            End Using
        Finally
            ' The original 60 is put back through the form and then checked in the file itself.
            Using Frm As New FrmTabelleReversibilità
                Frm.Show()
                DirectCast(Frm.GrdMisuraPensioneSuperstiti.DataSource, DataTable).Rows.Find(1)("Percentuale") = 60
                Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick())
            End Using
        End Try
        Assert.Equal(60.0, CDbl(Archivio(VbAvvioPensione.CnIrpef, "SELECT Percentuale FROM MisuraPensioneSuperstiti WHERE Codice = 1").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub Job67_Survivor_pension_Salva_refuses_a_duplicate_key()
        Using Frm As New FrmTabelleReversibilità
            Frm.Show()
            ' Tab 1 holds the reduction grid; Attende lets the tab change be handled before its
            ' DataSource is read.
            Frm.TabControl1.SelectedIndex = 1
            Attende()
            Dim Riduzione As DataTable = DirectCast(Frm.GrdRiduzionePensioneSuperstiti.DataSource, DataTable)
            Riduzione.Rows.Add(2023, 3, 4, 1, 2, 99)
            Dim Messaggi As List(Of String) = Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick())
            Assert.Single(Messaggi)
            Assert.StartsWith("Errore in salvataggio", Messaggi(0))
        End Using
        Dim Righe As DataTable = Archivio(VbAvvioPensione.CnIrpef, "SELECT * FROM RiduzionePensioneSuperstiti")
        Assert.Equal(6, Righe.Rows.Count)
        ' Six rows and none with 99 show the added row did not reach Irpef.mdb.
        Assert.Empty(Righe.Select("percentuale = 99"))
    End Sub

    <Fact>
    Public Sub Job68_Contributory_coefficients_Salva_Elimina_and_Stampa()
        Dim Tabella As DataTable = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo")
        Dim Chiave() As Object = {#1/1/2013#, 57}
        Using Frm As New FrmPercentualiContributivo
            Frm.Show()
            Try
                ' The date filter: one start date gives its 15 ages, "Tutti" all 8 x 15 rows.
                Frm.BdnFiltaPercentuali.SelectedItem = "01/01/2013"
                Assert.Equal(15, Frm.GrdPercentaliContributivo.Rows.Count)
                Frm.BdnFiltaPercentuali.SelectedItem = "Tutti"
                ' "Tutti" shows every row: 8 start dates x 15 ages = 120.
                Assert.Equal(120, Frm.GrdPercentaliContributivo.Rows.Count)

                ' Salva: a changed coefficient and a new row of its own.
                Tabella.Rows.Find(Chiave)("0") = 4.5
                Tabella.Rows.Add(#1/1/2030#, 57, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12)
                Assert.Empty(Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick()))
                Dim Salvate As DataTable = Archivio(VbAvvioPensione.CnStipendi, "SELECT * FROM PercentualePensioneContributivo")
                ' The 120 saved rows plus the one added make 121; the changed coefficient is read
                ' back to four decimals.
                Assert.Equal(121, Salvate.Rows.Count)
                Dim Cambiata As DataRow = Salvate.Rows.Cast(Of DataRow).Single(Function(r) CDate(r("DataInizio")) = #1/1/2013# AndAlso CInt(r("Eta")) = 57)
                Assert.Equal(4.5, CDbl(Cambiata("0")), 4)

                ' Elimina (the navigator's) asks first: Cancel keeps the row, OK deletes it from
                ' Stipendi.mdb and from the grid.
                Frm.BdnFiltaPercentuali.SelectedItem = "Tutti"
                Dim Bds As BindingSource = DirectCast(Frm.GrdPercentaliContributivo.DataSource, BindingSource)
                ' DataView.Find searches on the view's sort columns, here start date then age, and
                ' returns the position in the view the BindingSource lists, so the new row becomes
                ' current.
                Bds.Position = DirectCast(Bds.List, DataView).Find(New Object() {#1/1/2030#, 57})
                ' Cancel shows one question, and neither the grid nor the file loses a row.
                Assert.Single(Rispondendo(DialogResult.Cancel, Sub() Frm.BindingNavigatorDeleteItem.PerformClick()))
                Assert.Equal(121, Bds.Count)
                Assert.Equal(121, Archivio(VbAvvioPensione.CnStipendi, "SELECT * FROM PercentualePensioneContributivo").Rows.Count)
                Dim Domande As List(Of String) = Rispondendo(DialogResult.OK, Sub() Frm.BindingNavigatorDeleteItem.PerformClick())
                ' The question's text is compared exactly, trailing space included.
                Assert.Equal({"Sicuro di voler eliminare il dato "}, Domande.ToArray)
                Assert.Equal(120, Bds.Count)
                Assert.Equal(120, Archivio(VbAvvioPensione.CnStipendi, "SELECT * FROM PercentualePensioneContributivo").Rows.Count)
                ' OK deletes the row from the in-memory table as well, so Find returns Nothing.
                Assert.Null(Tabella.Rows.Find(New Object() {#1/1/2030#, 57}))
                ' A saved row deleted in the grid (its Canc key) goes with the next Salva.
                Tabella.Rows.Add(#1/1/2030#, 57, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12)
                ' The row is saved first, so the deletion below removes a row that Stipendi.mdb
                ' already holds.
                Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick())
                Bds.Position = DirectCast(Bds.List, DataView).Find(New Object() {#1/1/2030#, 57})
                ' RemoveCurrent deletes the current row through the BindingSource, as the grid's
                ' delete key would; only the Salva that follows removes it from the file.
                Bds.RemoveCurrent()
                Assert.Empty(Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick()))
                Assert.Equal(120, Archivio(VbAvvioPensione.CnStipendi, "SELECT * FROM PercentualePensioneContributivo").Rows.Count)

                ' Stampa opens the preview of the grid.
                ApreDialogo(Sub() Frm.StampaToolStripButton.PerformClick(),
                            Sub(Anteprima)
                                Dim Documento As Drawing.Printing.PrintDocument = DirectCast(Anteprima, PrintPreviewDialog).Document
                                Assert.Equal("Percentuali Contributivo", Documento.DocumentName)
                            End Sub)
            Finally
                Dim Riga As DataRow = Tabella.Rows.Find(Chiave)
                ' The coefficient is set back and saved, and AcceptChanges leaves the table with
                ' no pending changes for later tests.
                Riga("0") = 4.304
                Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick())
                Tabella.AcceptChanges()
            End Try
        End Using
        Dim Rimessa As DataTable = Archivio(VbAvvioPensione.CnStipendi, "SELECT * FROM PercentualePensioneContributivo")
        Assert.Equal(4.304, CDbl(Rimessa.Rows.Cast(Of DataRow).Single(Function(r) CDate(r("DataInizio")) = #1/1/2013# AndAlso CInt(r("Eta")) = 57)("0")), 4)
    End Sub

    <Fact>
    Public Sub Job69_Degree_redemption_percentages_by_age_and_years()
        ' The menu item is enabled from the start, so PerformClick opens the form.
        Assert.True(Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuPercentualiRiscattoLaurea.Enabled)
        DalMenu(Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuPercentualiRiscattoLaurea,
                Sub(Finestra)
                    Dim Griglia As DataGridView = DirectCast(Finestra, FrmTabellaRiscattoLaurea).GrdTabellaRiscatto
                    ' Ages 20 to 65; 5.5 + 0.17 per year of age over 20 + 0.04 per year of service.
                    Assert.Equal(46, Griglia.Rows.Count)
                    Assert.Equal(5.5F, CSng(Griglia.Rows(0).Cells("0").Value))
                    ' Row 45 is age 65 and column "43" is 43 years: 5.5 + 45 x 0.17 + 43 x 0.04 =
                    ' 5.5 + 7.65 + 1.72 = 14.87, compared to three decimals.
                    Assert.Equal(14.87F, CSng(Griglia.Rows(45).Cells("43").Value), 3)
                End Sub)
    End Sub

    <Fact>
    Public Sub Job70_Maximum_pensionable_amounts_in_three_grids()
        DalMenu(Pensioni_2024.My.MyProject.Forms.MdiFrmBase.ImportiMassimiPensionabiliToolStripMenuItem,
                Sub(Finestra)
                    Dim Frm As FrmImportiMassimiPensionabili = DirectCast(Finestra, FrmImportiMassimiPensionabili)
                    Assert.Equal(3, Frm.GrdContributivo.Rows.Count)
                    Assert.Equal(119650D, CDec(Frm.GrdContributivo.Rows(2).Cells(1).Value))
                    ' 2024 quota A: 55008 x 1.33 = 73160.64.
                    Assert.Equal(73160.64D, CDec(Frm.GrdretributivoQuotaA.Rows(2).Cells("Ulteriore33").Value))
                    Assert.Equal(3, Frm.GrdRetributivoQuotaB.Rows.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub Job71_IRPEF_tables_and_test_calculation()
        Using Frm As New FrmIrpef
            Frm.Show()
            Frm.Sscelta.SelectedIndex = 0
            ' 2024: 23% up to 28000, 35% above: 6440 + 2000 x 0.35 = 7140.
            Frm.MTxtImporto.Text = "30000"
            Frm.MtxtData.Text = "31/12/2024"
            Frm.CmdCalcola.PerformClick()
            Assert.Equal("Calcolo Irpef", Frm.EtiTipoCalcolo.Text)
            ' The result has a dot for thousands and a comma for decimals; the monthly figure is
            ' 7140 / 12 = 595.
            Assert.Equal("7.140,00", Frm.EtiRisultatoCalcolo.Text)
            Assert.Equal("595,00", Frm.EtiRisultatoCalcolo_Mensile.Text)
            ' A date the mask leaves incomplete, or no amount, is refused.
            Frm.MtxtData.Text = "31/12/20"
            Frm.CmdCalcola.PerformClick()
            Assert.Equal("Data Errata", Frm.EtiRisultatoCalcolo.Text)
            ' The date is still the incomplete "31/12/20" here, yet the answer is "Dati
            ' Insufficienti": a missing amount is reported ahead of a bad date.
            Frm.MTxtImporto.Text = ""
            Frm.CmdCalcola.PerformClick()
            Assert.Equal("Dati Insufficienti", Frm.EtiRisultatoCalcolo.Text)
            ' Picking a start date in the list keeps only the brackets of that date.
            Frm.LstDate.SelectedIndex = Frm.LstDate.Items.Count - 1
            Assert.Equal(3, Frm.GrdAliquoteIrpef.Rows.Count)
            ' The employee deductions, then the pensioner ones: each tab lists its own start dates.
            Frm.Sscelta.SelectedIndex = 2
            ' Sscelta 2 and 3 change the section; Attende lets the date list be refilled before it
            ' is counted.
            Attende()
            Assert.Equal(2, Frm.LstDate.Items.Count)
            Frm.Sscelta.SelectedIndex = 3
            Attende()
            Assert.Equal(3, Frm.LstDate.Items.Count)
            Frm.LstDate.SelectedIndex = 1
            Assert.Equal(4, Frm.GrdDetrazioniLav_Pens.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Job72_ISTAT_indices_Salva_and_RivalutaIstat()
        Dim Istat As DataTable = VbAvvioPensione.DsStipendi.Tables("IndiciIstat")
        Try
            ' Opening the form revalues the indices again; 1994 comes before the first link, so
            ' its revalued mean is its own mean.
            Istat.Rows.Find(1994)("Media") = 110.5
            Using Frm As New FrmIndiciIstat
                ' Show runs through Rispondendo, so a message box raised while the form loads
                ' would be answered and fail the Empty check instead of blocking the test.
                Assert.Empty(Rispondendo(DialogResult.OK, Sub() Frm.Show()))
                ' The revalued index is a Single, so it is compared with 110.5F.
                Assert.Equal(110.5F, VbAvvioPensione.CAV_IndiciIstat.Indice_IstatRivalutato(1994))
                ' Salva: the change and a year of its own go to Irpef.mdb.
                Istat.Rows.Add(2099, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 105.5, 1, 1)
                Assert.Empty(Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick()))
                Assert.Equal(110.5, CDbl(Archivio(VbAvvioPensione.CnIrpef, "SELECT Media FROM IndiciIstat WHERE Anno = 1994").Rows(0)(0)), 4)
                Assert.Equal(105.5, CDbl(Archivio(VbAvvioPensione.CnIrpef, "SELECT Media FROM IndiciIstat WHERE Anno = 2099").Rows(0)(0)), 4)
                ' A deleted year is deleted from Irpef.mdb.
                Istat.Rows.Find(2099).Delete()
                Assert.Empty(Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick()))
                Assert.Empty(Archivio(VbAvvioPensione.CnIrpef, "SELECT Media FROM IndiciIstat WHERE Anno = 2099").Rows)
                ' The mean is set back and saved inside the form; the Finally below only resets
                ' the table in memory.
                Istat.Rows.Find(1994)("Media") = 108.3
                Assert.Empty(Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick()))
            End Using
        Finally
            If Istat.Rows.Find(2099) IsNot Nothing Then Istat.Rows.Find(2099).Delete()
            Istat.Rows.Find(1994)("Media") = 108.3
            Istat.AcceptChanges()
            ' RivalutaIstat is run again on the restored table.
            VbAvvioPensione.CAV_IndiciIstat.RivalutaIstat(-1)
        End Try
        Assert.Equal(108.3, CDbl(Archivio(VbAvvioPensione.CnIrpef, "SELECT Media FROM IndiciIstat WHERE Anno = 1994").Rows(0)(0)), 4)
        ' The start module's RivalutaIstat: each revalued row keeps the year of its index row.
        VbAvvioPensione.DsCalcoli.IstatRivalutato.Clear()
        Assert.True(VbAvvioPensione.RivalutaIstat())
        Istat.AcceptChanges()
        Dim Anni As List(Of Integer) = VbAvvioPensione.DsCalcoli.IstatRivalutato.Rows.Cast(Of DataRow).Select(Function(R) CInt(R("Anno"))).ToList
        VbAvvioPensione.DsCalcoli.IstatRivalutato.Clear()
        ' The rows come out in year order, 1981 to 1985, five in all.
        Assert.Equal({1981, 1982, 1983, 1984, 1985}, Anni)
    End Sub

    <Fact>
    Public Sub Job73_GDP_index_Salva_and_a_duplicate_year_refused()
        Dim Pil As DataTable = VbAvvioPensione.DsStipendi.Tables("IndicePIL")
        ' The saved 2024 row is kept by reference for both the change and the restore.
        Dim Riga2024 As DataRow = Pil.Select("Anno = 2024")(0)
        Using Frm As New FrmArchiviPIL
            Frm.Show()
            Try
                Riga2024("IndicePIL") = 1.05
                Assert.Empty(Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick()))
                Assert.Equal(1.05, CDbl(Archivio(VbAvvioPensione.CnStipendi, "SELECT IndicePIL FROM IndicePIL WHERE Anno = 2024").Rows(0)(0)), 6)
                ' A second 2024 is refused by Stipendi.mdb and reported.
                Dim Doppia As DataRow = Pil.Rows.Add(2024, 2.0)
                Dim Messaggi As List(Of String) = Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick())
                Assert.Single(Messaggi)
                ' RejectChanges on a row that was only added removes it from the table, so the
                ' restoring save below does not try to write it again.
                Doppia.RejectChanges()
                Assert.Single(Archivio(VbAvvioPensione.CnStipendi, "SELECT IndicePIL FROM IndicePIL WHERE Anno = 2024").Rows)
            Finally
                ' The original index is written back and saved through the form, then checked in
                ' the file once the form is closed.
                Riga2024("IndicePIL") = 1.036603
                Rispondendo(DialogResult.OK, Sub() Frm.CmdSalva.PerformClick())
            End Try
        End Using
        Assert.Equal(1.036603, CDbl(Archivio(VbAvvioPensione.CnStipendi, "SELECT IndicePIL FROM IndicePIL WHERE Anno = 2024").Rows(0)(0)), 6)
    End Sub

End Class
