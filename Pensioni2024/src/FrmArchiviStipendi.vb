' Lets the user browse the salary archive tables in DsStipendi: pick a table, then one of its
' start dates, and see that date's amounts as a grid with one row per Anno and one column per
' Livello. Load builds the in-memory ImportiSet table and binds the grid to it. After that, each
' change of table, date or check box runs the same sequence. AggiornaDate reads the distinct start
' dates through CnStipendi, and AggiornaImporti filters DvImportiVariaTabelle and pivots its rows
' into ImportiSet. The grid can also be previewed and printed page by page through StampaTabella.
Imports CmDatiStipendi1
Imports CalcoloPensione

Imports System.Text
Imports System.IO
Imports System.Convert

Imports System.Runtime.InteropServices

Imports System.Security.Permissions
Imports Microsoft.VisualBasic.FileIO
Imports System.Data
Imports System.Data.OleDb

Public Class FrmArchiviStipendi



    ''' <summary>
    ''' Wraps the DateTabella result filled by AggiornaDate and is the data source of the date
    ''' combo.
    ''' </summary>
    Dim DvDateTabelle As New DataView
    ''' <summary>
    ''' Bound to ImportiSet in InizializzaBinding, but the grid itself reads the underlying table.
    ''' </summary>
    Dim DvImportiTabelle As New DataView
    ''' <summary>
    ''' Points at the DsStipendi table of the selected archive. AggiornaImporti changes its
    ''' RowFilter and Sort on every call, so it keeps whatever state the last call left.
    ''' </summary>
    Dim DvImportiVariaTabelle As New DataView      'Importi considerati in Euro

    ''' <summary>
    ''' Also holds ImportiSet, the pivot shown in the grid, which CreaRecordsetSconnessi creates
    ''' once.
    ''' </summary>
    Dim DataSetImporti As New DataSet       'Contiene Date e Importi Varia

    ''' <summary>
    ''' Only the value 0 gives the print handler a row count, and the handler resets it to 0 after
    ''' every page.
    ''' </summary>
    Dim FlagStampaTabella As Integer = 0
    ''' <summary>
    ''' Mirrors CkFlagEuro. When True, AggiornaImporti divides amounts dated before 2002 by 1936.27.
    ''' </summary>
    Dim FlagEuro As Boolean = False

    Private Sub Form_Activate()
        CmdModifica.Visible = True
    End Sub

    ''' <summary>
    ''' The order matters: the tables must exist before binding, and the date list must be filled
    ''' before amounts can be read for the selected date.
    ''' </summary>
    Private Sub FrmArchiviStipendi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        CreaRecordsetSconnessi(1)  'Crea Dataset Sconnessi  e le connessioni Sconnesse
        InizializzaBinding()

        ' The SelectedIndexChanged handler ignores any event this raises, because the combo has no
        ' focus while the form loads, so the loading is done here instead.
        DbcTabelle.SelectedIndex = 0  'Stipendi 
        ' The first entry is used without Nometabella, which would return a label it doesn't
        ' recognise unchanged anyway.
        Dim NomeCorrente As String = DbcTabelle.Text

        DvImportiVariaTabelle.Table = DsStipendi.Tables.Item(NomeCorrente)
        AggiornaDate(NomeCorrente)

        ' AggiornaDate selects the first date. The text is not a date when the table has no dates
        ' or the query failed, and then the grid keeps its old content.
        If IsDate(DbcDate.Text) Then
            Dim DataCorrente As Date = ToDateTime(DbcDate.Text)
            AggiornaImporti(NomeCorrente, DataCorrente)
        End If


    End Sub


    ''' <summary>
    ''' AutoGenerateColumns makes the grid's column order the ImportiSet order: DataInizio, Anno,
    ''' then one column per level. AggiornaImporti and the cell formatting rely on these indexes.
    ''' </summary>
    Private Sub InizializzaBinding()
        MsgBar("Inizializzo Binding", 0)

        DvImportiTabelle.Table = DataSetImporti.Tables.Item("ImportiSet")
        GrdImporti.DataSource = DvImportiTabelle.Table
        GrdImporti.AutoGenerateColumns = True
        MsgBar("", 0)
    End Sub

    Private Sub CmdChiudi_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Handles both check boxes, since either one changes how the amounts are scaled, and it
    ''' reloads dates and amounts for the current table.
    ''' </summary>
    Private Sub CkFlagEuro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkFlagEuro.CheckedChanged, CkImportiMensili.CheckedChanged
        ' CheckState converts to Boolean: Unchecked gives False, and Checked or Indeterminate give
        ' True.
        FlagEuro = CkFlagEuro.CheckState

        Dim EtiCorrente As String = DbcTabelle.Text
        Dim NomeCorrente As String = Nometabella(EtiCorrente)

        DvImportiVariaTabelle.Table = DsStipendi.Tables.Item(NomeCorrente)
        AggiornaDate(NomeCorrente)

        If IsDate(DbcDate.Text) Then
            Dim DataCorrente As Date = ToDateTime(DbcDate.Text)
            AggiornaImporti(NomeCorrente, DataCorrente)
        End If


    End Sub

    Private Sub DbcTabelle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbcTabelle.SelectedIndexChanged

        ' A change made by code, for example at load or while rebinding, happens without focus and
        ' is ignored, so only a user choice reloads the data.
        If sender.focused = False Then Exit Sub

        Dim EtiCorrente As String = DbcTabelle.Text
        Dim NomeCorrente As String = Nometabella(EtiCorrente)

        DvImportiVariaTabelle.Table = DsStipendi.Tables.Item(NomeCorrente)
        AggiornaDate(NomeCorrente)

        If IsDate(DbcDate.Text) Then
            Dim DataCorrente As Date = ToDateTime(DbcDate.Text)
            AggiornaImporti(NomeCorrente, DataCorrente)
        End If

    End Sub
  
    Private Sub CmdModifica_Click()
        FrmModificaStipendi.ShowDialog()
    End Sub


    ''' <summary>
    ''' Returns False, leaving the combo untouched, when the name is empty, not a plain identifier,
    ''' or the query fails. On success DbcDate lists the table's distinct start dates in ascending
    ''' order, with the first one selected.
    ''' </summary>
    Function AggiornaDate(ByRef CodiceTabella As String) As Boolean
        Dim Sql1 As String
        Dim Maxcomando As OleDbCommand
        Dim MaxAdapter As OleDbDataAdapter


        If CodiceTabella = "" Then
            AggiornaDate = False
            Exit Function
        End If

        ' Table names can't be passed as OleDb parameters, so the name is limited to word
        ' characters before it is concatenated into the SQL text.
        If Not System.Text.RegularExpressions.Regex.IsMatch(CodiceTabella, "^\w+$") Then
            AggiornaDate = False
            Exit Function
        End If

        MsgBar("Aggiorno Date", 0)
        Sql1 = "SELECT DISTINCT datainizio From " & CodiceTabella & " ORDER BY datainizio"
        Maxcomando = New OleDbCommand(Sql1, CnStipendi)
        MaxAdapter = New OleDbDataAdapter(Maxcomando)

        Try
            ' Clearing first keeps the previous table's dates from mixing in. On the first call
            ' DateTabella doesn't exist yet, so Item returns Nothing and the exception is
            ' swallowed, and Fill then creates the table.
            DataSetImporti.Tables.Item("DateTabella").Rows.Clear()
        Catch ex As Exception

        End Try

        Try
            ' The Finally block closes the connection even when Fill fails and the function exits
            ' early.
            CnStipendi.Open()
            MaxAdapter.Fill(DataSetImporti, "DateTabella")

        Catch ex As Exception
            AggiornaDate = False
            Exit Function
        Finally
            CnStipendi.Close()
        End Try

        DvDateTabelle.Table = DataSetImporti.Tables.Item("DateTabella")

        DbcDate.DataSource = DvDateTabelle
        DbcDate.DisplayMember = "DataInizio"
        DbcDate.ValueMember = "DataInizio"
        ' This raises DbcDate_SelectedIndexChanged, which exits unless the combo has focus, so
        ' callers read the amounts themselves afterwards.
        DbcDate.SelectedIndex = 0
        MsgBar("", 0)

        AggiornaDate = True

    End Function
    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CnStipendi.Open()

        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio", "")
        Finally
            CnStipendi.Close()
        End Try
    End Sub

    Private Sub DbcDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbcDate.SelectedIndexChanged
        Dim Datacorrente As Date

        ' Uses the same focus guard as the table combo: only a user choice reloads the grid.
        If sender.focused = False Then Exit Sub

        If IsNothing(DbcDate.Text) Then Exit Sub

        If IsDate(DbcDate.Text) Then
            DataCorrente = ToDateTime(DbcDate.Text)
        Else
            Exit Sub
        End If
        Dim EtiCorrente As String = DbcTabelle.Text
        Dim NomeCorrente As String = Nometabella(EtiCorrente)

        AggiornaImporti(NomeCorrente, DataCorrente)

    End Sub
    ''' <summary>
    ''' Pivots the rows of one table for one start date into ImportiSet. Rows are taken in Anno
    ''' order, and each run of consecutive rows with the same Anno becomes one grid row, with each
    ''' Importo written to the column named by its trimmed Livello. Example: (Anno 0, Livello 20,
    ''' 1000), (0, 21, 1100), (1, 20, 1050) give a row for Anno 0 with 20=1000 and 21=1100, and a
    ''' row for Anno 1 with 20=1050.
    ''' </summary>
    Private Sub AggiornaImporti(ByRef NomeCorrente As String, ByVal DataCorrente As Date)
         ' Errors 5, 9, 13 and 91 resume at the next statement, so a missing level column or an
         ' out-of-range row lookup skips one step instead of ending the refresh.
         On Error GoTo Errori

        Dim FlagSIFA As Integer = 0
        Dim Annocorrente As Integer = 0
        Dim CampoCorrente As String = ""

        If NomeCorrente = "" Then Exit Sub


        Dim Euro As Single = 1
        ' Amounts are converted only when they are dated before 2002 and FlagEuro is set, e.g.
        ' 1936270 becomes 1000.
        If DataCorrente.Year < 2002 And FlagEuro = True Then
            Euro = 1.0 / 1936.27
        End If

        Dim fat As Integer = 1

        Select Case NomeCorrente
            Case "Stipendi"
                ' With the monthly check box on, Stipendi amounts are divided by 12, so 24000
                ' shows as 2000. Other tables ignore the check box.
                If CkImportiMensili.Checked = True Then fat = 12
        End Select


        ' The label depends on the date alone, not on FlagEuro.
        If DataCorrente >= DateSerial(2002, 1, 1) Then
            EtiTipoImporto.Text = "EURO"
        Else
            EtiTipoImporto.Text = "LIRE"
        End If

        Dim colonna As Integer

        DvImportiVariaTabelle.RowFilter = Nothing
        ' Date literals between # in a DataView filter are read as month/day/year, so the date is
        ' formatted with the invariant culture whatever the machine's locale. Negative amounts are
        ' left out.
        DvImportiVariaTabelle.RowFilter = "DataInizio = #" & DataCorrente.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Importo >=0"

        If NomeCorrente = "VacaAumentiInLire" Then
            colonna = 2

        Else
            colonna = 1

        End If


        ' Sorting by Anno puts all rows of one year next to each other, which the grouping loop
        ' below depends on.
        DvImportiVariaTabelle.Sort = "Anno ASC"
        DataSetImporti.Tables.Item("Importiset").Clear()


        Dim g As Integer = 0
        ' This loop only sets g, the bound of the merging loop below, which builds the rows.
        For Each riga As DataRow In DvImportiVariaTabelle.ToTable.Rows
            Dim RigaNuova As DataRow = DataSetImporti.Tables.Item("ImportiSet").NewRow
            Dim AnnoNew As Integer
            Dim DataIniziale As Date
            Dim Livello As String
            Dim ValProv As Single

            AnnoNew = CInt(riga.Item("Anno"))
            DataIniziale = CDate(riga.Item("Datainizio"))
            RigaNuova.Item("DataInizio") = DataIniziale
            RigaNuova.Item("Anno") = AnnoNew


            Do


                Livello = riga.Item("Livello").ToString.Trim
                ValProv = CSng(riga.Item("Importo"))
                RigaNuova.Item(Livello) = ValProv * Euro
                g = g + 1


                If AnnoNew <> riga.Item("Anno") Then Exit Do

            Loop Until g >= DvImportiVariaTabelle.ToTable.Rows.Count - 1

        Next riga


        Dim Conta As Integer
        ' Conta walks the filtered rows once. The inner Do fills the same new row until the next
        ' row has a different Anno, and then the row is added.
        While Conta < DvImportiVariaTabelle.ToTable.Rows.Count
            Dim RigaNuova1 As DataRow = DataSetImporti.Tables.Item("ImportiSet").NewRow
            Dim AnnoNew As Integer
            Dim DataIniziale As Date
            Dim Livello As String
            Dim ValProv As Single

            AnnoNew = CInt(DvImportiVariaTabelle.ToTable.Rows(Conta).Item("Anno"))
            DataIniziale = CDate(DvImportiVariaTabelle.ToTable.Rows(Conta).Item("DataInizio"))
            RigaNuova1.Item("DataInizio") = DataIniziale
            RigaNuova1.Item("Anno") = AnnoNew

            Do


                Livello = DvImportiVariaTabelle.ToTable.Rows(Conta).Item("Livello").ToString.Trim
                ValProv = CSng(DvImportiVariaTabelle.ToTable.Rows(Conta).Item("Importo"))
                ' fat is applied only here, so the figures shown are per month when fat is 12.
                RigaNuova1.Item(Livello) = ValProv * Euro / fat
                Conta = Conta + 1


                If AnnoNew <> DvImportiVariaTabelle.ToTable.Rows(Conta).Item("Anno") Then Exit Do
                If Conta > g Then Exit Do
            Loop

            DataSetImporti.Tables.Item("ImportiSet").Rows.Add(RigaNuova1)
        End While

        ' DataView.Find searches the Sort key, so sorting by Livello lets each grid column name be
        ' looked up as a level.
        DvImportiVariaTabelle.Sort = "Livello asc"

        ' Moves to the first row, whose DataInizio the cell formatting reads.
        GrdImporti.CurrentCell = GrdImporti.Item(0, 0)


        ' Starts at 2 to skip DataInizio and Anno. Level columns with no row for this date are
        ' hidden, so a date with only levels 20 and 21 hides every other level column.
        For i1 As Integer = 2 To DataSetImporti.Tables.Item("ImportiSet").Columns.Count - 1

            Dim NomeCampo As String = DataSetImporti.Tables.Item("ImportiSet").Columns.Item(i1).ColumnName
            Dim j As Integer = DvImportiVariaTabelle.Find(NomeCampo)
            If j < 0 Then
                GrdImporti.Columns(i1).Visible = False
            Else
                GrdImporti.Columns(i1).Visible = True
            End If

        Next


        Exit Sub

Errori:
        ' File and path errors only write to the console and leave the Sub, so the grid keeps the
        ' rows added before the error.
        Select Case Err.Number

            Case 5
                Resume Next
            Case 9, 13
                Resume Next

            Case 52

                Console.WriteLine("File Name Exception")
            Case 53

                Console.WriteLine("File cannot be found")
            Case 54
                Console.WriteLine("File Mode Exception")
            Case 55

                Console.WriteLine("File is aleady open")
            Case 58

                Console.WriteLine("File exists")
            Case 68

                Console.WriteLine("Device is not available")
            Case 75

                Console.WriteLine("Path Exception")
            Case 76

                Console.WriteLine("Path cannot be found")
            Case 91
                Console.WriteLine("Path cannot be found")
                ShowError()
                Resume Next
            Case Else
                ShowError()
                Console.WriteLine("Other")

        End Select


    End Sub


    ''' <summary>
    ''' Maps a combo label to its table name. "Aumenti e Vacanze Contrattuali" and "Aumenti" both
    ''' map to VacaAumenti, and any other label is returned unchanged, so labels that already match
    ''' a table name need no entry.
    ''' </summary>
    Private Function Nometabella(ByVal Dato As String) As String
        Nometabella = ""
        If Dato = "Aumenti e Vacanze Contrattuali" Then
            Nometabella = "VacaAumenti"
        ElseIf Dato = "Indennità di funzione" Then
            Nometabella = "Funzione"
        ElseIf Dato = "Compenso Aggiuntivo" Then
            Nometabella = "CompensoAggiuntivo"
        ElseIf Dato = "Elemento Perequativo" Then
            Nometabella = "ElementoPerequativo"
        ElseIf Dato = "Vacanze Contrattuali" Then
            Nometabella = "Vacanza_Contratto"
        ElseIf Dato = "Aumenti" Then
            Nometabella = "VacaAumenti"
        Else
            Nometabella = Dato
        End If

    End Function
    ''' <summary>
    ''' Builds the in-memory tables at load. A second call would hit duplicate table names and
    ''' report them through MostraErrore, and the result is False only when ImportiSet cannot be
    ''' built.
    ''' </summary>
    Private Function CreaRecordsetSconnessi(ByVal Tipo As Object) As Boolean
        MsgBar("Creo Dataset sconnessi", 0)

        Try
            Dim TabellaData = DataSetImporti.Tables.Add("Dateset")

            TabellaData.Columns.Add("NomeTabella", Type.GetType("System.String"))
            TabellaData.Columns.Add("DataInizio", Type.GetType("System.DateTime"))

        Catch ex As Exception
            MostraErrore(ex, "Crea Dataset sconnessi", "")
        End Try

        'Dataset Stipendi
        Try
            Dim TabellaStipendi = DataSetImporti.Tables.Add("ImportiSet")
            TabellaStipendi.Columns.Add("DataInizio", Type.GetType("System.DateTime"))
            TabellaStipendi.Columns.Add("Anno", Type.GetType("System.Int16"))
            ' The level columns are named after the Livello values, which AggiornaImporti uses
            ' directly as column names.
            TabellaStipendi.Columns.Add("20", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("21", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("30", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("31", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("40", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("41", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("50", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("60", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("61", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("70", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("71", Type.GetType("System.Decimal"))
            TabellaStipendi.Columns.Add("72", Type.GetType("System.Decimal"))
            Dim Colonna1 As DataColumn = New DataColumn("80")
            Colonna1.DataType = Type.GetType("System.Decimal")
            TabellaStipendi.Columns.Add(Colonna1)
            Dim Colonna2 As DataColumn = New DataColumn("90")
            Colonna2.DataType = Type.GetType("System.Decimal")
            TabellaStipendi.Columns.Add(Colonna2)
            Dim Colonna3 As DataColumn = New DataColumn("100")
            Colonna3.DataType = Type.GetType("System.Decimal")
            TabellaStipendi.Columns.Add(Colonna3)

        Catch ex As Exception
            MostraErrore(ex, "", "")
            CreaRecordsetSconnessi = False
            Exit Function
        End Try


        MsgBar("", 0)

        CreaRecordsetSconnessi = True

    End Function
    Private Sub CmdModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdModifica.Click

        FrmModificaStipendi.ShowDialog()
    End Sub

    Private Sub GrdImporti_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles GrdImporti.CellFormatting

        ' Formats the level columns after index 2: no decimals for dates before 31 Dec 2001, and
        ' two decimals otherwise.
        If e.ColumnIndex > 2 Then
            ' The row filter gives every grid row the same DataInizio, so the current row's date
            ' holds for every cell.
            If GrdImporti.CurrentRow.Cells("DataInizio").Value < New Date(2001, 12, 31) Then
                e.Value = String.Format("{0:F0}", e.Value)
            Else
                e.Value = String.Format("{0:F2}", e.Value)

            End If
        End If
    End Sub


    ''' <summary>
    ''' Copies printer and page settings from DocumentoCampione, then forces landscape with margins
    ''' in hundredths of an inch: 15 at the sides and 40 at top and bottom. The preview dialog then
    ''' drives the PrintPage handler.
    ''' </summary>
    Private Sub CmdStampaTabella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampaTabella.Click
        Dim StampaDialogo As New ClsPrintPreviewDialogSelectPrinter
        Dim i As Integer = 0

        With StampaTabella
            .DocumentName = "Tabella Stipendi"
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True


            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40

        End With

        StampaDialogo.Document = StampaTabella
        StampaDialogo.ShowDialog()
    End Sub
    ''' <summary>
    ''' The Static variables carry the page number and the next start row across the PrintPage calls
    ''' of one job. They are reset to 0 after the last page, so the next job starts again at page 1.
    ''' </summary>
    Private Sub StampaTabella_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage
        Static paginecorr As Integer
        Static rigainiz As Integer
        Dim totrighe As Integer = 0
        Dim fonti As Font = GrdImporti.DefaultCellStyle.Font

        ' A new helper is built for each page, and only RigaIniziale carries the position over
        ' from the previous page.
        Dim StampaGriglia As New StampaDataGridView(GrdImporti)

        If FlagStampaTabella = 0 Then 'Impiegati
            totrighe = GrdImporti.Rows.Count
            fonti = GrdImporti.DefaultCellStyle.Font

        ElseIf FlagStampaTabella = 1 Then

        ElseIf FlagStampaTabella = 2 Then

        End If

        Dim limit As Integer = 0

        StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings
        paginecorr = paginecorr + 1
        limit = rigainiz
        StampaGriglia.RigaIniziale = limit
        StampaGriglia.Draw(e)
        rigainiz = StampaGriglia.RigaFinale

        e.Graphics.DrawString("Pagina n." & paginecorr, fonti, Brushes.Black, 100, 20)
        ' Another page is requested while the last row drawn comes before the final grid row; with
        ' 30 rows and RigaFinale 22, a second page follows.
        If (rigainiz < totrighe - 1) Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            rigainiz = 0
            paginecorr = 0


        End If
        ' The flag goes back to 0 after every page, so any other value affects one page only.
        FlagStampaTabella = 0
    End Sub
End Class
